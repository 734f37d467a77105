' Defines a typed DataSet holding one table named "760_073", with typed access through a nested
' table class and a nested row class. The dataset builds or rebuilds the table and then caches a
' reference to it. The table caches one DataColumn per column, and every row property reads and
' writes through those cached columns. Those fields are usable only after InitClass or InitVars
' has run, so each constructor and each Clone ends by binding them. Rows are keyed on five columns
' and looked up with FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Xml
Imports System.IO
Imports System.Data
Imports System.Collections
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports Microsoft.VisualBasic



''' <summary>
'''Summary of ds760_073.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
 Public Class ds760_073 
    Inherits DataSetBase 

    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass on construction and by InitVars
    ''' after deserialization or cloning, and it is Nothing when no table named "760_073" is
    ''' present.
    ''' </summary>
    Private dt760_073 As _760_073DataTable

    <DebuggerStepThrough()> _
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub 'New

    ''' <summary>
    ''' Serialization constructor. When info carries an "XmlSchema" entry, the schema is parsed into
    ''' a scratch DataSet, a typed table is registered under the same name, and Merge copies the
    ''' columns and constraints into it. Otherwise the default table is built from scratch. Either
    ''' way the row data is read last.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If ds.Tables("760_073") IsNot Nothing Then
                ' The typed table must be in Tables before Merge, so that Merge fills this
                ' instance, which creates _760_073Row rows, instead of adding a plain DataTable
                ' under the same name.
                Tables.Add(New _760_073DataTable(ds.Tables("760_073")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the schema's columns and constraints are added to the
            ' typed table, which was built empty by its DataTable constructor.
            Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Column fields can only be bound now that Merge has created the columns.
            InitVars()
        Else
            InitClass()
        End If
        ' The row data is read after the schema is in place, because it needs the table and its
        ' columns to exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the dataset's table field and then the table's column fields. It is called after any
    ''' step that creates tables or columns without going through InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt760_073 = CType(Tables("760_073"), _760_073DataTable)
        If dt760_073 IsNot Nothing Then
            dt760_073.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema for a new, empty dataset: one typed table with its columns and key, with
    ''' constraints enforced.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_073"
        EnforceConstraints = True

        dt760_073 = New _760_073DataTable()
        Tables.Add(dt760_073)
    End Sub
   ''' <summary>
   ''' Returning False marks the Tables property as not to be persisted, as is done for Relations
   ''' below. The table is instead rebuilt by InitClass or from the schema in the constructors.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
       Return False
    End Function

    ' funzione che passato il type ritorna la DataTable
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Scans Tables for the table whose runtime type is exactly objtype, so a subclass of
        ' objtype does not match.
        Dim DT As DataTable
    For Each DT In Tables

            If DT.GetType() Is objtype Then
                Return CType(DT, DataTableBase)
            End If
        Next
        ' Reached when no table matches, for example when the type passed in is that of a table
        ' not held in this dataset.
        Return Nothing
    End Function

    Public ReadOnly Property _760_073() As _760_073DataTable
        <DebuggerStepThrough()> _
        Get
            Return dt760_073
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies structure without data. InitVars then points the clone's own fields at
    ''' the clone's table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_073 = CType(MyBase.Clone(), ds760_073)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_073". InitClass creates the nineteen columns and the five-column
    ''' primary key, InitVars rebinds the column fields by name to columns that already exist, and
    ''' the Column properties expose those fields to the row class.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_073DataTable
        Inherits DataTableBase 
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcCodIdent As DataColumn
        Private dcInvDiretto As DataColumn
        Private dcTipoStartUp As DataColumn
        Private dcPMI As DataColumn
        Private dcInvestimento As DataColumn
        Private dcDedDetra As DataColumn
        Private dcFlagDedDetra As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for a new dataset: it builds all columns itself, then sets the settings held by the
        ''' base class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_073")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the name is taken from the schema
        ''' table; the dataset's Merge adds the columns later and InitVars binds them, so the column
        ''' fields stay Nothing until then. The settings below match the other constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each lookup by name yields Nothing when the column is absent, and any row property that
        ''' uses that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcCodFis = Columns("CodFis")
            dcCodIdent = Columns("CodIdent")
            dcInvDiretto = Columns("InvDiretto")
            dcTipoStartUp = Columns("TipoStartUp")
            dcPMI = Columns("PMI")
            dcInvestimento = Columns("Investimento")
            dcDedDetra = Columns("DedDetra")
            dcFlagDedDetra = Columns("FlagDedDetra")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' MaxLength makes the DataTable reject longer strings in these columns; for example, a
        ''' 17-character CodFis exceeds its limit of 16. The Short, Long and Integer columns have no
        ''' length limit.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcFLAG.MaxLength = 1 : Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcDatVar.MaxLength = 6 : Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcOraVar.MaxLength = 4 : Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcFlagEdit.MaxLength = 1 : Columns.Add(dcFlagEdit)

            ' The "PK" extended property marks the three Chiave columns. The primary key itself is
            ' the constraint at the end of InitClass, which also includes Sys_NumArc and
            ' Sys_Identity.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcChiavePadreDic.MaxLength = 4 : dcChiavePadreDic.ExtendedProperties.Add("PK", True) _
                : Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcChiavePadreCustom.MaxLength = 3 : dcChiavePadreCustom.ExtendedProperties.Add("PK", True) _
                : Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcChiaveCustom.MaxLength = 3 : dcChiaveCustom.ExtendedProperties.Add("PK", True) _
                : Columns.Add(dcChiaveCustom)

            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcCalcolo)

            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcCodFis.MaxLength = 16 : Columns.Add(dcCodFis)

            dcCodIdent = New DataColumn("CodIdent", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcCodIdent.MaxLength = 20 : Columns.Add(dcCodIdent)

            dcInvDiretto = New DataColumn("InvDiretto", GetType(Short), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcInvDiretto)

            dcTipoStartUp = New DataColumn("TipoStartUp", GetType(Short), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcTipoStartUp)

            dcPMI = New DataColumn("PMI", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcPMI.MaxLength = 1 : Columns.Add(dcPMI)

            dcInvestimento = New DataColumn("Investimento", GetType(Long), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcInvestimento)

            dcDedDetra = New DataColumn("DedDetra", GetType(Long), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcDedDetra)

            dcFlagDedDetra = New DataColumn("FlagDedDetra", GetType(Short), Nothing, System.Data.MappingType.Element) _
                : Columns.Add(dcFlagDedDetra)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element) _
                : dcSys_NumArc.MaxLength = 3 : Columns.Add(dcSys_NumArc)

            ' Numbered automatically from 1 in steps of 1, so the first new row gets 1, the next
            ' 2, and so on. Because this column is part of the key, it keeps rows distinct even
            ' when the other four key columns repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element) _
                : dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True _
                : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1 : Columns.Add(dcSys_Identity)

            ' Has no default value and rejects DBNull, so it must be assigned before the row is
            ' added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element) _
                : dcSys_NumDic.AllowDBNull = False : Columns.Add(dcSys_NumDic)

            ' The True argument makes this unique constraint the primary key, in the order
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity, and
            ' FindByKey depends on that order. With constraints enforced, adding a second row with
            ' the same five values fails.
            Constraints.Add(New UniqueConstraint("Uqc760_073", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub ' InitClass

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CodIdentColumn() As DataColumn
            Get
                Return dcCodIdent
            End Get
        End Property

        Public ReadOnly Property InvDirettoColumn() As DataColumn
            Get
                Return dcInvDiretto
            End Get
        End Property

        Public ReadOnly Property TipoStartUpColumn() As DataColumn
            Get
                Return dcTipoStartUp
            End Get
        End Property

        Public ReadOnly Property PMIColumn() As DataColumn
            Get
                Return dcPMI
            End Get
        End Property

        Public ReadOnly Property InvestimentoColumn() As DataColumn
            Get
                Return dcInvestimento
            End Get
        End Property

        Public ReadOnly Property DedDetraColumn() As DataColumn
            Get
                Return dcDedDetra
            End Get
        End Property

        Public ReadOnly Property FlagDedDetraColumn() As DataColumn
            Get
                Return dcFlagDedDetra
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates every row of this table as a
        ''' _760_073Row. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_073Row
            Get
                Return CType(Rows(index), _760_073Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone creates the clone's own columns, and InitVars rebinds the clone's column
        ''' fields to them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_073DataTable = CType(MyBase.Clone(), _760_073DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with the table's columns. It is not in the table until
        ''' Add_760_073Row is called, so Sys_NumDic can be set before that.
        ''' </summary>
        Public Function New_760_073Row() As _760_073Row
            Return CType(NewRow(), _760_073Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, so unlike DataRow.Delete it
        ''' leaves no Deleted row behind.
        ''' </summary>
        Public Sub Remove_760_073Row(ByVal row As _760_073Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row checks the constraints, so a duplicate five-column key or a missing
        ''' Sys_NumDic makes this throw.
        ''' </summary>
        Public Sub Add_760_073Row(ByVal row As _760_073Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the DataRow objects in Rows, so For Each over the table yields _760_073Row
        ''' items typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row this table creates is a _760_073Row. The row constructor relies on this
        ''' when it casts bridator table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_073Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use, consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_073Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches against the primary key set in InitClass, so the five values must come
        ''' in this order. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_073Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_073Row)
        End Function

    End Class '_760_073DataTable

    <DebuggerStepThrough()> _
    Public Class _760_073Row
        Inherits DataRowBase 

        Private dt760_073 As _760_073DataTable

        ''' <summary>
        ''' Caches the owning table, cast to the typed table, so that each property can reach its
        ''' column through it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_073 = CType(Me.Table, _760_073DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every property reads and writes through the base helpers, passing the column and
                ' its name. Converting a stored value, DBNull included, is left to GetFieldString
                ' and its sibling helpers.
                Return GetFieldString(Me(dt760_073.FLAGColumn), dt760_073.FLAGColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.FLAGColumn), value, dt760_073.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_073.DatVarColumn), dt760_073.DatVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.DatVarColumn), value, dt760_073.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_073.OraVarColumn), dt760_073.OraVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.OraVarColumn), value, dt760_073.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_073.FlagEditColumn), dt760_073.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.FlagEditColumn), value, dt760_073.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_073.ChiavePadreDicColumn), dt760_073.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.ChiavePadreDicColumn), value, dt760_073.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_073.ChiavePadreCustomColumn), dt760_073.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.ChiavePadreCustomColumn), value, dt760_073.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_073.ChiaveCustomColumn), dt760_073.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.ChiaveCustomColumn), value, dt760_073.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '01 - Calcolo
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_073.CalcoloColumn), dt760_073.CalcoloColumn.ColumnName)

            End Get
            Set(ByVal value As Short)
                ' A Short's text never contains "|", so this substring test works as membership in
                ' {0, 1}. For value 2, "2" is not found, so a message box is shown and the field
                ' keeps its old value without an exception.
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_073", value.ToString))
                Else
                    SetField(Me(dt760_073.CalcoloColumn), value, dt760_073.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        '02 - CodFis
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_073.CodFisColumn), dt760_073.CodFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.CodFisColumn), value, dt760_073.CodFisColumn.ColumnName)
            End Set
        End Property

        '09 - CodIdent
        Public Property CodIdent() As String
            Get
                Return GetFieldString(Me(dt760_073.CodIdentColumn), dt760_073.CodIdentColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.CodIdentColumn), value, dt760_073.CodIdentColumn.ColumnName)
            End Set
        End Property

        '12 - InvDiretto
        Public Property InvDiretto() As Short
            Get
                Return GetFieldShort(Me(dt760_073.InvDirettoColumn), dt760_073.InvDirettoColumn.ColumnName)

            End Get
            Set(ByVal value As Short)
                ' Same check with the list 0, 1, 2: for value 3 the message appears and nothing is
                ' stored.
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna InvDiretto della tabella 760_073", value.ToString))
                Else
                    SetField(Me(dt760_073.InvDirettoColumn), value, dt760_073.InvDirettoColumn.ColumnName)
                End If
            End Set
        End Property

        '01 - TipoStartUp
        Public Property TipoStartUp() As Short
            Get
                Return GetFieldShort(Me(dt760_073.TipoStartUpColumn), dt760_073.TipoStartUpColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts 0, 1 or 2, as InvDiretto does; any other value is reported and not
                ' stored.
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoStartUp della tabella 760_073", value.ToString))
                Else
                    SetField(Me(dt760_073.TipoStartUpColumn), value, dt760_073.TipoStartUpColumn.ColumnName)
                End If
            End Set
        End Property

        '02 - PMI
        Public Property PMI() As String
            Get
                Return GetFieldString(Me(dt760_073.PMIColumn), dt760_073.PMIColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.PMIColumn), value, dt760_073.PMIColumn.ColumnName)
            End Set
        End Property

        '03 - Investimento
        Public Property Investimento() As Long
            Get
                ' The parameterless getter passes False for the flag that the overload below lets
                ' callers choose.
                Return GetFieldlong(Me(dt760_073.InvestimentoColumn), dt760_073.InvestimentoColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                SetField(Me(dt760_073.InvestimentoColumn), value, dt760_073.InvestimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as Investimento, but the caller chooses the bolNegative flag
        ''' passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Investimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_073.InvestimentoColumn), dt760_073.InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property


        '04 - DedDetra
        Public Property DedDetra() As Long
            Get
                Return GetFieldlong(Me(dt760_073.DedDetraColumn), dt760_073.DedDetraColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                SetField(Me(dt760_073.DedDetraColumn), value, dt760_073.DedDetraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as DedDetra, with the caller's bolNegative flag passed to
        ''' GetFieldlong, as in the Investimento overload.
        ''' </summary>
        Public ReadOnly Property DedDetra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_073.DedDetraColumn), dt760_073.DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property

        '05 - FlagDedDetra
        Public Property FlagDedDetra() As Short
            Get
                Return GetFieldShort(Me(dt760_073.FlagDedDetraColumn), dt760_073.FlagDedDetraColumn.ColumnName)

            End Get
            Set(ByVal value As Short)

                ' Unlike the three Short properties above, no value list is checked here, so any
                ' Short is passed to SetField.
                SetField(Me(dt760_073.FlagDedDetraColumn), value, dt760_073.FlagDedDetraColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_073.Sys_NumArcColumn), dt760_073.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                SetField(Me(dt760_073.Sys_NumArcColumn), value, dt760_073.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally assigned by auto-increment. Setting it by hand can collide with another row's
        ''' key and make the constraint fail.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_073.Sys_IdentityColumn), dt760_073.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal value As Integer)

                SetField(Me(dt760_073.Sys_IdentityColumn), value, dt760_073.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required column: set it before the row is added, or the add throws.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_073.Sys_NumDicColumn), dt760_073.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal value As Integer)

                SetField(Me(dt760_073.Sys_NumDicColumn), value, dt760_073.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class 'ds760_073
