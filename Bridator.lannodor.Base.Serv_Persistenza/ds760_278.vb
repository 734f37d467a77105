' Builds a serializable typed DataSet with one table, 760_278. The nested typed table declares 22
' columns with a four-column primary key, and the nested typed row exposes each column as a
' property. A set starts either empty, through InitClass, or from serialized data: the table is
' rebuilt from the stored XML schema, merged in, and InitVars then binds the cached table and
' column fields. Any path that makes a table without InitClass, such as deserialization or either
' Clone, must end with InitVars, because rows and column properties read through those cached
' fields. Rows are made with New_760_278Row, filled through typed properties, added with
' Add_760_278Row and looked up with FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(),
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_278
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the single table, set by InitClass or InitVars; it is Nothing when Tables
    ''' holds no table named 760_278.
    ''' </summary>
    Private dt760_278 As _760_278DataTable

#Region "Costruttore"
    ''' <summary>
    ''' Gives an empty set whose one table already has all columns and its key, ready for rows.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: the table layout comes from the XmlSchema entry of info when
    ''' present, otherwise from InitClass, and the serialized rows are read last by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A missing schema entry yields Nothing here and falls back to the fixed layout of
        ' InitClass.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named 760_278, no typed table is added, the Merge below
            ' brings in the schema's tables as plain tables, and InitVars leaves dt760_278 as
            ' Nothing.
            If (Not (ds.Tables("760_278")) Is Nothing) Then
                ' The table built from the schema table only takes bridator name; bridator columns arrive
                ' with the Merge below, so InitVars must run after Merge or the column fields stay
                ' Nothing.
                Me.Tables.Add(New _760_278DataTable(ds.Tables("760_278")))
            End If
            ' The name and the constraint-enforcement flag follow the serialized set rather than
            ' the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema set's columns and constraints into the
            ' typed table added above, which starts with none; ds was filled only by
            ' ReadXmlSchema, so it holds no rows to merge.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Binds dt760_278 and, through the table's own InitVars, every column field to the
            ' columns the Merge just created.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both branches after the tables exist, so the serialized rows have their table to
        ' be read into.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

#Region "Inizializzazione dataset"
    ''' <summary>
    ''' Looks the table up by name, then lets it look its columns up by name; needed wherever the
    ''' tables were not built by InitClass, as after Merge and Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_278 = CType(Me.Tables("760_278"), _760_278DataTable)
        If Not (dt760_278) Is Nothing Then dt760_278.InitVars()
    End Sub

    ''' <summary>
    ''' Names the set, turns constraint checking on so the table's unique key is enforced on each
    ''' add or key change, and adds one new typed table whose constructor creates all columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_278"
        Me.EnforceConstraints = True
        dt760_278 = New _760_278DataTable()
        Me.Tables.Add(dt760_278)
    End Sub
#End Region

#Region "ShouldSerialize"
    ''' <summary>
    ''' Returning False marks the Tables collection as needing no persisting of its own; the
    ''' constructors rebuild the table, from InitClass or from the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; the set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "Metodi ritorno tabelle"
    ''' <summary>
    ''' Linear scan for the first table whose runtime type equals objtype exactly; a subclass of
    ''' objtype does not match, and Nothing comes back when no table matches.
    ''' GetTabellaByType(GetType(_760_278DataTable)) returns the same object as the _760_278
    ''' property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function
#End Region

#Region "Tabelle del dataset"
    ''' <summary>
    ''' Nothing if the set was deserialized from a schema lacking a table named 760_278.
    ''' </summary>
    Public ReadOnly Property _760_278() As _760_278DataTable
        Get
            Return Me.dt760_278
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The base clone copies structure only, not rows; InitVars then points dt760_278, and through
    ''' it the column fields, at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_278 = CType(MyBase.Clone, ds760_278)
        cln.InitVars()
        Return cln
    End Function

#Region "Tabella _760_278"
    ''' <summary>
    ''' Typed table whose column fields are set either by InitClass, which creates the columns, or
    ''' by InitVars, which finds existing columns by name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_278DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Used by the set's InitClass: all columns and the key are built first, then the same
        ''' inherited metadata values as the other constructor are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_278")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used on the deserialization path; it assigns the same metadata but skips InitClass, so
        ''' the table starts with no columns of its own.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' DataColumnCollection returns Nothing for a missing name, so a schema lacking, say,
        ''' CodFis leaves dcCodFis Nothing, and the row's CodFis property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalc_NE = MyBase.Columns("Calc_NE")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcTotCredUtI_A = MyBase.Columns("TotCredUtI_A")
            Me.dcNumSezI_A = MyBase.Columns("NumSezI_A")
            Me.dcCalc_NE_IB = MyBase.Columns("Calc_NE_IB")
            Me.dcTotCredI_B = MyBase.Columns("TotCredI_B")
            Me.dcNumSezI_B = MyBase.Columns("NumSezI_B")
            Me.dcCalc_NE_IC = MyBase.Columns("Calc_NE_IC")
            Me.dcTotCrUtil = MyBase.Columns("TotCrUtil")
            Me.dcNumSezI_C = MyBase.Columns("NumSezI_C")
            Me.dcArt8 = MyBase.Columns("Art8")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Columns are added in a fixed order, so ordinals run from 0 for FLAG to 21 for
        ''' Sys_NumDic. MaxLength caps string length: assigning a 12-character string to CodFis
        ''' raises an ArgumentException from the column.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK extended property marks ChiavePadre, ChiaveCustom and ChiaveMov; Sys_NumArc,
            ' though part of the unique key built at the end, carries no such mark.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Int16 columns carry no range of their own; only the row setters of Calc_NE and
            ' Provenienza limit their values.
            Me.dcCalc_NE = New DataColumn("Calc_NE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_NE)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            Me.dcTotCredUtI_A = New DataColumn("TotCredUtI_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCredUtI_A)
            Me.dcNumSezI_A = New DataColumn("NumSezI_A", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_A)
            Me.dcCalc_NE_IB = New DataColumn("Calc_NE_IB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_NE_IB)
            Me.dcTotCredI_B = New DataColumn("TotCredI_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCredI_B)
            Me.dcNumSezI_B = New DataColumn("NumSezI_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_B)
            Me.dcCalc_NE_IC = New DataColumn("Calc_NE_IC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_NE_IC)
            Me.dcTotCrUtil = New DataColumn("TotCrUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCrUtil)
            Me.dcNumSezI_C = New DataColumn("NumSezI_C", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_C)
            Me.dcArt8 = New DataColumn("Art8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArt8.MaxLength = 1
            MyBase.Columns.Add(dcArt8)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Seed 1 and step 1 give new rows 1, 2, 3 in the order NewRow is called on this table
            ' instance, and a number is used up even when the row is never added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' No default and no nulls: a row must receive Sys_NumDic before Add_760_278Row, or the
            ' add throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this four-column unique constraint the primary key, which
            ' FindByKey relies on and which also forbids nulls in those columns; a second row with
            ' the same four values throws ConstraintException while EnforceConstraints is on.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_278", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

#Region "Column properties"
        ''' <summary>
        ''' Column fields shared by the Column properties below and by every row's accessors; each
        ''' stays Nothing until InitClass or InitVars assigns it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalc_NE As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCodFis As DataColumn
        Private dcTotCredUtI_A As DataColumn
        Private dcNumSezI_A As DataColumn
        Private dcCalc_NE_IB As DataColumn
        Private dcTotCredI_B As DataColumn
        Private dcNumSezI_B As DataColumn
        Private dcCalc_NE_IC As DataColumn
        Private dcTotCrUtil As DataColumn
        Private dcNumSezI_C As DataColumn
        Private dcArt8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property Calc_NEColumn() As DataColumn
            Get
                Return Me.dcCalc_NE
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property TotCredUtI_AColumn() As DataColumn
            Get
                Return Me.dcTotCredUtI_A
            End Get
        End Property
        Public ReadOnly Property NumSezI_AColumn() As DataColumn
            Get
                Return Me.dcNumSezI_A
            End Get
        End Property
        Public ReadOnly Property Calc_NE_IBColumn() As DataColumn
            Get
                Return Me.dcCalc_NE_IB
            End Get
        End Property
        Public ReadOnly Property TotCredI_BColumn() As DataColumn
            Get
                Return Me.dcTotCredI_B
            End Get
        End Property
        Public ReadOnly Property NumSezI_BColumn() As DataColumn
            Get
                Return Me.dcNumSezI_B
            End Get
        End Property
        Public ReadOnly Property Calc_NE_ICColumn() As DataColumn
            Get
                Return Me.dcCalc_NE_IC
            End Get
        End Property
        Public ReadOnly Property TotCrUtilColumn() As DataColumn
            Get
                Return Me.dcTotCrUtil
            End Get
        End Property
        Public ReadOnly Property NumSezI_CColumn() As DataColumn
            Get
                Return Me.dcNumSezI_C
            End Get
        End Property
        Public ReadOnly Property Art8Column() As DataColumn
            Get
                Return Me.dcArt8
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Mirrors Rows.Count, which still includes rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at index to the typed row; an index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_278Row
            Get
                Return CType(Me.Rows(index), _760_278Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints to a new instance but no rows; InitVars
        ''' binds that instance's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_278DataTable = CType(MyBase.Clone, _760_278DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _760_278Row; it stays
        ''' detached, outside Rows, until passed to Add_760_278Row.
        ''' </summary>
        Public Function New_760_278Row() As _760_278Row
            Return CType(Me.NewRow, _760_278Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no pending
        ''' delete remains on the table.
        ''' </summary>
        Public Sub Remove_760_278Row(ByVal row As _760_278Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The add checks MaxLength, non-null columns and the unique key; if any check fails it
        ''' throws and the row stays detached.
        ''' </summary>
        Public Sub Add_760_278Row(ByVal row As _760_278Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as DataRow objects, each of which can be cast to _760_278Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Every row the table creates comes through here, which is why all rows of this table are
        ''' typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As Data.DataRow
            Return New _760_278Row(builder)
        End Function

        ''' <summary>
        ''' Gives the row type the DataTable uses when it builds arrays of rows, for instance from
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_278Row)
        End Function

        ''' <summary>
        ''' Values must follow the constraint's column order: FindByKey("0001", "001", "0001",
        ''' "001") returns the row whose four key strings equal those, or Nothing when none does.
        ''' String matching follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_278Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_278Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Bridator accessors read and write through the base helpers using the column names of
    ''' the owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_278Row
        Inherits DataRowBase
        ''' <summary>
        ''' NewRowFromBuilder passes this table's builder, so the cast of Me.Table to the typed
        ''' table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once, so the row always reads bridator columns from the table
            ' that built it.
            Me.dt760_278 = CType(Me.Table, _760_278DataTable)
        End Sub
        ''' <summary>
        ''' Every accessor reads its column objects through this field, so a column field left
        ''' Nothing in the table breaks the matching accessor.
        ''' </summary>
        Private dt760_278 As _760_278DataTable

        ''' <summary>
        ''' Each accessor hands the raw cell value, possibly DBNull, and the column name to the
        ''' DataRowBase helpers, which decide the conversion.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_278.FLAGColumn), dt760_278.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.FLAGColumn), Value, dt760_278.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_278.DatVarColumn), dt760_278.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.DatVarColumn), Value, dt760_278.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_278.OraVarColumn), dt760_278.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.OraVarColumn), Value, dt760_278.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_278.FlagEditColumn), dt760_278.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.FlagEditColumn), Value, dt760_278.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_278.ChiavePadreColumn), dt760_278.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.ChiavePadreColumn), Value, dt760_278.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_278.ChiaveCustomColumn), dt760_278.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.ChiaveCustomColumn), Value, dt760_278.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_278.ChiaveMovColumn), dt760_278.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.ChiaveMovColumn), Value, dt760_278.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_NE() As Short
            Get
                Return GetFieldShort(Me(dt760_278.Calc_NEColumn), dt760_278.Calc_NEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched as a substring of "0|1": 0 and 1 are stored, while 2
                ' or -1 are not found, so a message box appears and the cell keeps its old value
                ' without an exception.
                If False = "0|1".Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NE della tabella 760_278", Value.ToString)) Else SetField(Me(dt760_278.Calc_NEColumn), Value, dt760_278.Calc_NEColumn.ColumnName)
            End Set
        End Property
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt760_278.ProvenienzaColumn), dt760_278.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check against "0|1|2": 2 is stored, while 3, or a two-digit value such as
                ' 12, is not a substring, so the message appears and the cell is left unchanged.
                If False = "0|1|2".Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_278", Value.ToString)) Else SetField(Me(dt760_278.ProvenienzaColumn), Value, dt760_278.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_278.CodFisColumn), dt760_278.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.CodFisColumn), Value, dt760_278.CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter passes False as the helper's last argument; the overload below
        ''' lets the caller choose it.
        ''' </summary>
        Public Property TotCredUtI_A() As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCredUtI_AColumn), dt760_278.TotCredUtI_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_278.TotCredUtI_AColumn), Value, dt760_278.TotCredUtI_AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion over the same cell, passing bolNegative through to GetFieldlong,
        ''' whose handling of it decides the result.
        ''' </summary>
        Public ReadOnly Property TotCredUtI_A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCredUtI_AColumn), dt760_278.TotCredUtI_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumSezI_A() As Short
            Get
                Return GetFieldShort(Me(dt760_278.NumSezI_AColumn), dt760_278.NumSezI_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_278.NumSezI_AColumn), Value, dt760_278.NumSezI_AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike Calc_NE, there is no allowed-value check: any Short reaches SetField.
        ''' </summary>
        Public Property Calc_NE_IB() As Short
            Get
                Return GetFieldShort(Me(dt760_278.Calc_NE_IBColumn), dt760_278.Calc_NE_IBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_278.Calc_NE_IBColumn), Value, dt760_278.Calc_NE_IBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Parameterless read passes False, as with TotCredUtI_A; the overload below takes the flag
        ''' from the caller.
        ''' </summary>
        Public Property TotCredI_B() As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCredI_BColumn), dt760_278.TotCredI_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_278.TotCredI_BColumn), Value, dt760_278.TotCredI_BColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCredI_B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCredI_BColumn), dt760_278.TotCredI_BColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumSezI_B() As Short
            Get
                Return GetFieldShort(Me(dt760_278.NumSezI_BColumn), dt760_278.NumSezI_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_278.NumSezI_BColumn), Value, dt760_278.NumSezI_BColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_NE_IC() As Short
            Get
                Return GetFieldShort(Me(dt760_278.Calc_NE_ICColumn), dt760_278.Calc_NE_ICColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_278.Calc_NE_ICColumn), Value, dt760_278.Calc_NE_ICColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern: False is fixed here, and the overload below forwards the caller's flag.
        ''' </summary>
        Public Property TotCrUtil() As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCrUtilColumn), dt760_278.TotCrUtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_278.TotCrUtilColumn), Value, dt760_278.TotCrUtilColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCrUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_278.TotCrUtilColumn), dt760_278.TotCrUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumSezI_C() As Short
            Get
                Return GetFieldShort(Me(dt760_278.NumSezI_CColumn), dt760_278.NumSezI_CColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_278.NumSezI_CColumn), Value, dt760_278.NumSezI_CColumn.ColumnName)
            End Set
        End Property
        Public Property Art8() As String
            Get
                Return GetFieldString(Me(dt760_278.Art8Column), dt760_278.Art8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.Art8Column), Value, dt760_278.Art8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Part of the primary key with the three Chiave columns, so changing it on an added row to
        ''' an existing key combination throws ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_278.Sys_NumArcColumn), dt760_278.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_278.Sys_NumArcColumn), Value, dt760_278.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter overwrites the number NewRow assigned; nothing here makes Sys_Identity
        ''' unique, and the counter keeps advancing regardless.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_278.Sys_IdentityColumn), dt760_278.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_278.Sys_IdentityColumn), Value, dt760_278.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, since the column rejects nulls and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_278.Sys_NumDicColumn), dt760_278.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_278.Sys_NumDicColumn), Value, dt760_278.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
