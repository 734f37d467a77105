' Defines a typed DataSet that holds one table named 760_059, together with its typed DataTable
' and DataRow classes. The dataset constructor builds the table through the table's InitClass. On
' deserialization it instead rebuilds the structure from the XmlSchema entry and then rebinds the
' column fields through InitVars. The table class keeps one DataColumn field per column and
' creates rows of the typed row class through NewRowFromBuilder. Each row caches its owning table
' and reads and writes cells through base helpers, and the Calcolo and Causale setters screen
' values before writing. Whenever the table objects are replaced, as after deserialization or
' cloning, InitVars must run again.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Dataset Origine: tabella/e [760_059]     Dataset creato il: [03/10/2022 10.53.07]
'''Contiene un oggetto DataTable per ogni tabella Sql utilizzata
'''</summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_059
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_059 property. It is Nothing after deserialization when the schema carried no table of
    ''' that name.
    ''' </summary>
    Private dt760_059 As _760_059DataTable

    ''' <summary>
    ''' Builds an empty dataset with the table, all its columns and the six-column primary key
    ''' already in place.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' The runtime serializer calls this constructor, which rebuilds the structure from the
    ''' serialized schema before the data is restored.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws if the XmlSchema entry is absent, so the stream must
        ' carry that entry even when bridator value is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' A throwaway dataset parses the schema text. Only its structure is used, and the
            ' table found there is recreated as the typed class before the merge.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table made here has a name but no columns, because the table-taking
            ' constructor skips InitClass. The Merge below supplies the columns.
            If Not (ds.Tables("760_059") Is Nothing) Then Me.Tables.Add(New _760_059DataTable(ds.Tables("760_059")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The source holds a schema but no rows, so this merge adds structure only.
            ' MissingSchemaAction.Add copies the columns and constraints that the typed table
            ' lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the merge, because the column fields can only be looked up by
            ' name once the columns exist.
            InitVars()
        Else
            ' With no schema entry, the dataset is built from scratch, exactly as in the
            ' parameterless constructor.
            InitClass()
        End If
        ' This runs last so that the serialized data finds the tables and columns it belongs to.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field first, then the table's column fields, all by name. It is needed
    ''' whenever the table objects were made outside InitClass. A missing table leaves the field
    ''' Nothing and skips the column step.
    ''' </summary>
    Friend Sub InitVars()
        dt760_059 = CType(Me.Tables("760_059"), _760_059DataTable)
        If Not (dt760_059 Is Nothing) Then dt760_059.InitVars()
    End Sub
    ''' <summary>
    ''' Used only when no schema is supplied. Setting EnforceConstraints to True makes the table's
    ''' unique constraint apply on every add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_059"
        Me.EnforceConstraints = True
        dt760_059 = New _760_059DataTable()
        Me.Tables.Add(dt760_059)
    End Sub
    ''' <summary>
    ''' Both overrides return False because the constructor recreates the tables and relations
    ''' itself, so they are not persisted as property values.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Ritorna l'istanza della classe DataTable relativa al Type passato come argomento
    ''' </summary>
    ''' <param name="objtype">Type della classe DataTable cercata</param>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Matching is on the exact runtime type, so a derived table type is not found by its base
        ' type. For example, passing GetType(_760_059DataTable) returns the one table, and any
        ' other type gives Nothing.
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing when the dataset was deserialized from a schema without this table.
    ''' </summary>
    Public ReadOnly Property _760_059() As _760_059DataTable
        Get
            Return dt760_059
        End Get
    End Property

    Public Overloads Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new ds760_059 without rows. InitVars then points
        ' the clone's field at the table the clone actually contains.
        Dim cln As ds760_059 = CType(MyBase.Clone, ds760_059)
        cln.InitVars()
        Return cln
    End Function


#Region "760_059DataTable"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_059DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, filled by InitClass for a new table or by InitVars for a table
        ''' whose columns came from elsewhere. The column properties below return these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCausale As DataColumn
        Private dcSomme As DataColumn
        Private dcAli As DataColumn
        Private dcRiten As DataColumn
        Private dcValleAosta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The name passed here is the key the dataset uses to find the table in Tables. The
        ''' settings that follow InitClass are base class properties, and nothing in this class
        ''' reads them.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_059")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Copies only the source table's name. No columns are created here, and the column fields
        ''' stay Nothing until columns are added and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        Friend Sub InitVars()
            ' The collection indexer returns Nothing for an absent name, so a schema lacking a
            ' column leaves that field Nothing rather than raising an error here.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCausale = MyBase.Columns("Causale")
            dcSomme = MyBase.Columns("Somme")
            dcAli = MyBase.Columns("Ali")
            dcRiten = MyBase.Columns("Riten")
            dcValleAosta = MyBase.Columns("ValleAosta")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits string cells, and assigning a longer string to the cell throws
            ' ArgumentException.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For DatVar, a string of six characters is accepted and one of seven is refused.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property tags the four Chiave columns. Nothing in this class reads
            ' it, and it is not set on Sys_NumArc or Sys_Identity even though both belong to the
            ' primary key.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calcolo is a 16-bit integer, and its row setter lets through only 0 and 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcCausale = New DataColumn("Causale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausale.MaxLength = 1
            MyBase.Columns.Add(dcCausale)
            ' The three Decimal columns have no range limit at the column level.
            dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSomme)
            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAli)
            dcRiten = New DataColumn("Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiten)
            dcValleAosta = New DataColumn("ValleAosta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcValleAosta.MaxLength = 1
            MyBase.Columns.Add(dcValleAosta)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, the first row created gets 1, the next 2, and so on. The
            ' number is assigned when the row is created, before it is added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and refuses null, so every row must be given a value
            ' before Add_760_059Row or the add throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The last argument True makes this the primary key over the four Chiave columns,
            ' Sys_NumArc and Sys_Identity. As a key it also makes these six columns refuse null. A
            ' row whose six values all equal an existing row's is rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_059", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub


        ''' <summary>
        ''' These properties expose the cached fields, so rows and callers can index cells by column
        ''' object instead of by name.
        ''' </summary>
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property CausaleColumn() As DataColumn
            Get
                Return dcCausale
            End Get
        End Property

        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return dcSomme
            End Get
        End Property

        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property

        Public ReadOnly Property RitenColumn() As DataColumn
            Get
                Return dcRiten
            End Get
        End Property

        Public ReadOnly Property ValleAostaColumn() As DataColumn
            Get
                Return dcValleAosta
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
        ''' Counts every row in the collection, including rows marked Deleted whose change has not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates only typed rows. An index outside 0 to
        ''' Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_059Row
            Get
                Return CType(Rows(index), _760_059Row)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            ' As with the dataset's Clone, InitVars makes the column fields refer to the columns
            ' of the clone rather than those of the source table.
            Dim cln As _760_059DataTable = CType(MyBase.Clone, _760_059DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_059Row() As _760_059Row
            ' The returned row is detached and already holds bridator Sys_Identity number. It belongs
            ' to the table only after Add_760_059Row.
            Return CType(Me.NewRow, _760_059Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' delete remains for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_059Row(ByVal row As _760_059Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_059Row(ByVal row As _760_059Row)
            ' Adding applies the null rules and the unique key rule. A row created by a different
            ' table is refused.
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields the rows as Object. Each one is a _760_059Row, so a For Each loop can declare
        ''' that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow and row loading both go through this method, so every row in the table is the
        ''' typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_059Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_059Row)
        End Function


        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiavePadreMov As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_059Row
            ' The values are packed in primary key column order, so swapping two strings searches
            ' for a different key. When no row matches, the result is Nothing.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_059Row)
        End Function
    End Class
#End Region

#Region "760_059Row"
    ''' <summary>
    ''' Typed row class. Its Friend constructor keeps code outside the assembly from creating rows
    ''' except through the table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_059Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached owning table, which gives the accessors their column objects without a lookup by
        ''' name.
        ''' </summary>
        Private dt760_059 As _760_059DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, since a row built from a DataRowBuilder already
            ' belongs to bridator table.
            dt760_059 = CType(Me.Table, _760_059DataTable)
        End Sub

        '' Property relative alla colonna [FLAG]
        Public Property FLAG() As String
            Get
                ' Each accessor indexes the cell by the cached column object and passes the column
                ' name along to the base helper.
                Return GetFieldString(Me(dt760_059.FLAGColumn), dt760_059.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.FLAGColumn), Value, dt760_059.FLAGColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [DatVar]
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_059.DatVarColumn), dt760_059.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.DatVarColumn), Value, dt760_059.DatVarColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [OraVar]
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_059.OraVarColumn), dt760_059.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.OraVarColumn), Value, dt760_059.OraVarColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [FlagEdit]
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_059.FlagEditColumn), dt760_059.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.FlagEditColumn), Value, dt760_059.FlagEditColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [ChiavePadreDic]
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_059.ChiavePadreDicColumn), dt760_059.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.ChiavePadreDicColumn), Value, dt760_059.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [ChiavePadreCustom]
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_059.ChiavePadreCustomColumn), dt760_059.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.ChiavePadreCustomColumn), Value, dt760_059.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [ChiavePadreMov]
        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_059.ChiavePadreMovColumn), dt760_059.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.ChiavePadreMovColumn), Value, dt760_059.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [ChiaveCustom]
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_059.ChiaveCustomColumn), dt760_059.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.ChiaveCustomColumn), Value, dt760_059.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [Calcolo]
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_059.CalcoloColumn), dt760_059.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the number, so it admits only 0 and
                ' 1. For example, 10 gives "10", which is not in "0|1", and -1 gives "-1". A
                ' rejected value is not stored: the column keeps bridator previous value, the caller
                ' gets no exception, and a modal message box is shown instead.
                If "0|1".Contains(Value.ToString()) Then
                    SetField(Me(dt760_059.CalcoloColumn), Value, dt760_059.CalcoloColumn.ColumnName)
                Else
                    MsgBox($"Il valore {Value.ToString()} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_059")
                End If
            End Set
        End Property

        '' Property relative alla colonna [Causale]
        Public Property Causale() As String
            Get
                Return GetFieldString(Me(dt760_059.CausaleColumn), dt760_059.CausaleColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The check is a whole-entry test on " |A|B|C|D|E|F|G". A space or an uppercase A to
                ' G passes, lowercase letters are refused, and an empty string or "|" is also refused
                ' because neither is an entry of the list. A Nothing value skips the test and
                ' clears the column. A refused value leaves the column unchanged and only shows a modal
                ' message box.
                If Value Is Nothing OrElse " |A|B|C|D|E|F|G".Split("|"c).Contains(Value.ToString()) Then
                    SetField(Me(dt760_059.CausaleColumn), Value, dt760_059.CausaleColumn.ColumnName)
                Else
                    MsgBox($"Il valore {Value.ToString()} non e' un valore ammesso nel combo associato alla colonna Causale della tabella 760_059")
                End If
            End Set
        End Property

        '' Property relative alla colonna [Somme]
        Public Overloads Property Somme() As Decimal
            Get
                ' The parameterless form passes False as GetFieldDec's third argument, and the
                ' overload below lets the caller choose that value.
                Return GetFieldDec(Me(dt760_059.SommeColumn), dt760_059.SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_059.SommeColumn), Value, dt760_059.SommeColumn.ColumnName)
            End Set
        End Property
        '' Property relative alla colonna [Somme]
        Public Overloads ReadOnly Property Somme(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_059.SommeColumn), dt760_059.SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '' Property relative alla colonna [Ali]
        Public Overloads Property Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_059.AliColumn), dt760_059.AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_059.AliColumn), Value, dt760_059.AliColumn.ColumnName)
            End Set
        End Property
        '' Property relative alla colonna [Ali]
        Public Overloads ReadOnly Property Ali(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_059.AliColumn), dt760_059.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '' Property relative alla colonna [Riten]
        Public Overloads Property Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_059.RitenColumn), dt760_059.RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_059.RitenColumn), Value, dt760_059.RitenColumn.ColumnName)
            End Set
        End Property
        '' Property relative alla colonna [Riten]
        Public Overloads ReadOnly Property Riten(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_059.RitenColumn), dt760_059.RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        '' Property relative alla colonna [ValleAosta]
        ''<Comment por default>\nS:Lavoratori della Valle d'Aosta e soci delle coopera</Comment> 
        Public Property ValleAosta() As String
            Get
                ' Unlike the Calcolo and Causale setters, this setter screens nothing and passes
                ' any value straight to SetField.
                Return GetFieldString(Me(dt760_059.ValleAostaColumn), dt760_059.ValleAostaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.ValleAostaColumn), Value, dt760_059.ValleAostaColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [Sys_NumArc]
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_059.Sys_NumArcColumn), dt760_059.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_059.Sys_NumArcColumn), Value, dt760_059.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [Sys_Identity]
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_059.Sys_IdentityColumn), dt760_059.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is part of the primary key, so a change that makes the six key
                ' values repeat another row's is refused by the table's constraint.
                SetField(Me(dt760_059.Sys_IdentityColumn), Value, dt760_059.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        '' Property relative alla colonna [Sys_NumDic]
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_059.Sys_NumDicColumn), dt760_059.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_NumDic is a required column, so a row needs a value here before it can be
                ' added to the table.
                SetField(Me(dt760_059.Sys_NumDicColumn), Value, dt760_059.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
