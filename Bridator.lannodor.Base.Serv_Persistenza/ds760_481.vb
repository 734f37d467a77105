' Defines a typed ADO.NET DataSet holding one table named 760_481, together with that table's
' typed table class and typed row class. The outer set builds the table in one of two ways:
' InitClass for a new instance, or, on deserialization, a stored XML schema followed by Merge and
' InitVars. Whenever tables are rebuilt, the cached table field and the table's cached column
' fields must be rebound by name through InitVars, which both Clone overrides do. Rows the table
' creates come from NewRowFromBuilder as _760_481Row. Each row property reads and writes its cell
' through the DataRowBase helpers, using the table's column fields.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed dataset holding the single "760_481" table. The debugger steps over bridator members.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_481
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, set by InitClass or InitVars. It stays Nothing when a
    ''' deserialized schema had no table named 760_481, and the _760_481 property then returns
    ''' Nothing.
    ''' </summary>
    Private dt760_481 As _760_481DataTable

    Public Sub New()
        MyBase.New()
        ' InitClass builds the table, its columns and its key from scratch, so a set created here
        ' holds one empty table.
        InitClass()
    End Sub

    ''' <summary>
    ''' This is the deserialization constructor. When a schema was stored, the table is rebuilt from
    ''' that schema instead of from InitClass, so a stream written by a different column layout
    ''' keeps bridator own columns.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws if no XmlSchema entry exists at all. A stored Nothing selects the
        ' InitClass branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' The schema is read into a scratch DataSet so its table and column definitions can be
            ' merged in without building anything on this instance yet.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_481") Is Nothing) Then
                ' The typed table is added empty, through the constructor that builds no columns.
                ' The Merge below fills in its columns, so the typed instance, not a plain
                ' DataTable, ends up stored under 760_481.
                Tables.Add(New _760_481DataTable(ds.Tables("760_481")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The order matters: the table must already be in Tables so Merge matches it by name,
            ' and MissingSchemaAction.Add copies the schema's columns and constraints into it.
            ' InitVars can only bind fields to columns that exist by then.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' With no stored schema, the default layout from InitClass is used, exactly as in the
            ' public constructor.
            InitClass()
        End If
        ' DataSet.GetSerializationData then loads the serialized data into whatever tables the
        ' branch above prepared, so the schema work has to finish first.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Runs after any step that rebuilds the tables (deserialization, Clone). It points dt760_481
    ''' at the table named 760_481 and then lets that table rebind its own column fields; if the
    ''' name is absent, both stay unbound.
    ''' </summary>
    Friend Sub InitVars()
        dt760_481 = CType(Tables("760_481"), _760_481DataTable)
        If Not dt760_481 Is Nothing Then
            dt760_481.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the set name and turns on constraint checking, so the table's unique key is enforced
    ''' when rows are added or edited, then adds a freshly built typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_481"
        Me.EnforceConstraints = True
        dt760_481 = New _760_481DataTable
        Tables.Add(dt760_481)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being written out as a property through the
    ''' ShouldSerialize convention. The table is instead recreated by InitClass or by the stored
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables; the set defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype
    ''' does not match. No match, or an empty Tables collection, gives Nothing. For example, passing
    ''' GetType(_760_481DataTable) returns the same table that _760_481 exposes.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType().Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it reflects the last InitClass or
    ''' InitVars binding.
    ''' </summary>
    Public ReadOnly Property _760_481() As _760_481DataTable
        Get
            Return dt760_481
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' MyBase.Clone copies the structure into a new ds760_481. InitVars then binds the clone's
        ' field to the clone's own table, so _760_481 on the copy does not return Nothing or a
        ' table from elsewhere.
        Dim ds As ds760_481 = CType(MyBase.Clone, ds760_481)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table: InitClass defines the columns and the six-column primary key, and the column
    ''' properties expose the column objects that the row class reads through. The typed helpers
    ''' add, remove, enumerate and look up rows.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_481DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one DataColumn so row properties skip a name lookup on every access.
        ''' They are set either by InitClass in the default layout or by InitVars after a schema
        ''' rebuild or Clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodice As DataColumn
        Private dcDescrizione As DataColumn
        Private dcAutodichiarazione As DataColumn
        Private dcImportoCredito As DataColumn
        Private dcRigoRS As DataColumn
        Private dcRigoRU As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcRigo_Dest As DataColumn
        Private dcImportoAmount As DataColumn
        Private dcImportoRecAmount As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass runs first, so the columns and primary key exist from construction. The five
        ''' base-class properties below take the same values in both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_481")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from table; no columns, rows or constraints are copied. The new
        ''' table starts empty, and its column fields stay Nothing until columns are added and
        ''' InitVars runs, as the deserialization constructor of ds760_481 does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This rebinds every column field by name. A name that is missing from the table leaves
        ''' bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodice = MyBase.Columns("Codice")
            dcDescrizione = MyBase.Columns("Descrizione")
            dcAutodichiarazione = MyBase.Columns("Autodichiarazione")
            dcImportoCredito = MyBase.Columns("ImportoCredito")
            dcRigoRS = MyBase.Columns("RigoRS")
            dcRigoRU = MyBase.Columns("RigoRU")
            dcILIN_Dest = MyBase.Columns("ILIN_Dest")
            dcIP_Dest = MyBase.Columns("IP_Dest")
            dcRigo_Dest = MyBase.Columns("Rigo_Dest")
            dcImportoAmount = MyBase.Columns("ImportoAmount")
            dcImportoRecAmount = MyBase.Columns("ImportoRecAmount")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' DataColumn enforces MaxLength on assignment. For example, storing "AB" in FLAG,
            ' whose limit is 1, throws an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The PK extended property is metadata carried only on the four Chiave columns, and
            ' DataColumn itself ignores it. The key ADO.NET enforces is the six-column constraint
            ' added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 8
            MyBase.Columns.Add(dcCodice)
            dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 51
            MyBase.Columns.Add(dcDescrizione)
            dcAutodichiarazione = New DataColumn("Autodichiarazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAutodichiarazione.MaxLength = 1
            MyBase.Columns.Add(dcAutodichiarazione)
            ' No MaxLength is set here because MaxLength applies only to string columns, so
            ' decimal values of any size are accepted.
            dcImportoCredito = New DataColumn("ImportoCredito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoCredito)
            dcRigoRS = New DataColumn("RigoRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigoRS.MaxLength = 14
            MyBase.Columns.Add(dcRigoRS)
            dcRigoRU = New DataColumn("RigoRU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigoRU.MaxLength = 14
            MyBase.Columns.Add(dcRigoRU)
            dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(dcILIN_Dest)
            dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(dcIP_Dest)
            dcRigo_Dest = New DataColumn("Rigo_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigo_Dest.MaxLength = 14
            MyBase.Columns.Add(dcRigo_Dest)
            dcImportoAmount = New DataColumn("ImportoAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoAmount)
            dcImportoRecAmount = New DataColumn("ImportoRecAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoRecAmount)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The table generates Sys_Identity. With seed 1 and step 1, the first row created gets
            ' 1 and the next gets 2, which keeps the six-column key distinct even when the four
            ' key strings and Sys_NumArc repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default value and rejects DBNull, so it must be set before
            ' Add_760_481Row, or the add throws a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, which FindByKey
            ' depends on. Setting a primary key also makes all six columns reject DBNull. Because
            ' the set enables constraints, adding or editing a row into a second copy of the same
            ' six values throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_481", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property AutodichiarazioneColumn() As DataColumn
            Get
                Return dcAutodichiarazione
            End Get
        End Property

        Public ReadOnly Property ImportoCreditoColumn() As DataColumn
            Get
                Return dcImportoCredito
            End Get
        End Property

        Public ReadOnly Property RigoRSColumn() As DataColumn
            Get
                Return dcRigoRS
            End Get
        End Property

        Public ReadOnly Property RigoRUColumn() As DataColumn
            Get
                Return dcRigoRU
            End Get
        End Property

        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return dcILIN_Dest
            End Get
        End Property

        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return dcIP_Dest
            End Get
        End Property

        Public ReadOnly Property Rigo_DestColumn() As DataColumn
            Get
                Return dcRigo_Dest
            End Get
        End Property

        Public ReadOnly Property ImportoAmountColumn() As DataColumn
            Get
                Return dcImportoAmount
            End Get
        End Property

        Public ReadOnly Property ImportoRecAmountColumn() As DataColumn
            Get
                Return dcImportoRecAmount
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
        ''' Mirrors Rows.Count. Rows taken out with Remove_760_481Row are no longer counted, but
        ''' rows only marked Deleted still are.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not a key, and an index outside 0 to Count - 1 throws.
        ''' The cast holds because NewRowFromBuilder creates each row as _760_481Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_481Row
            Get
                Return CType(Rows(index), _760_481Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone copies the structure into a new table of this type. InitVars then
            ' rebinds the column fields by name to the columns the clone holds.
            Dim dt As _760_481DataTable = CType(MyBase.Clone, _760_481DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_481Row() As _760_481Row
            ' NewRow goes through NewRowFromBuilder and returns a detached row that already holds
            ' its next Sys_Identity value. The row is not in the table until it is passed to
            ' Add_760_481Row.
            Return CType(Me.NewRow, _760_481Row)
        End Function

        Public Sub Remove_760_481Row(ByVal row As _760_481Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' delete is left for a later change set.
            Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_760_481Row(ByVal row As _760_481Row)
            ' Rows.Add checks the row against the primary key and column rules. A duplicate
            ' six-column key or a DBNull Sys_NumDic makes it throw and leaves the table unchanged.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the DataRow objects in Rows order; callers cast each one to _760_481Row to
            ' use the typed properties.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this for every row it creates, which is why Item and FindByKey can
            ' cast rows to _760_481Row.
            Return New _760_481Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class it builds, matching what NewRowFromBuilder returns.
            Return GetType(_760_481Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_481Row
            ' Find matches the arguments against the primary-key columns in the order InitClass
            ' set them, so swapping two arguments searches a different key. No match returns
            ' Nothing. Find needs a primary key on the table, which InitClass sets through
            ' Uqc760_481.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _760_481Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each getter reads its cell through GetFieldString, GetFieldDec or GetFieldInt,
    ''' and each setter writes through SetField, passing the column name along with the current
    ''' cell.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_481Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached typed table taken from the constructor, so the properties reach the column fields
        ''' without casting Table on each access.
        ''' </summary>
        Private dt760_481 As _760_481DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_481 = CType(Table, _760_481DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Hands GetFieldString the current cell and the column name; what comes back for
                ' DBNull is decided inside that helper.
                Return GetFieldString(Me(Me.dt760_481.FLAGColumn), Me.dt760_481.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Passes the current cell, the new value and the column name to SetField, where
                ' any write takes place. A value longer than the column's MaxLength makes the
                ' store throw.
                SetField(Me(Me.dt760_481.FLAGColumn), Value, Me.dt760_481.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.DatVarColumn), Me.dt760_481.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.DatVarColumn), Value, Me.dt760_481.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.OraVarColumn), Me.dt760_481.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.OraVarColumn), Value, Me.dt760_481.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.FlagEditColumn), Me.dt760_481.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.FlagEditColumn), Value, Me.dt760_481.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the primary key. On a row already in the table, setting it so
        ''' the six-column key repeats another row's throws a ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.ChiavePadreDicColumn), Me.dt760_481.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.ChiavePadreDicColumn), Value, Me.dt760_481.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.ChiavePadreCustomColumn), Me.dt760_481.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.ChiavePadreCustomColumn), Value, Me.dt760_481.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.ChiaveCustomColumn), Me.dt760_481.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.ChiaveCustomColumn), Value, Me.dt760_481.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.ChiaveMovColumn), Me.dt760_481.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.ChiaveMovColumn), Value, Me.dt760_481.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.CodiceColumn), Me.dt760_481.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.CodiceColumn), Value, Me.dt760_481.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.DescrizioneColumn), Me.dt760_481.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.DescrizioneColumn), Value, Me.dt760_481.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Autodichiarazione() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.AutodichiarazioneColumn), Me.dt760_481.AutodichiarazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.AutodichiarazioneColumn), Value, Me.dt760_481.AutodichiarazioneColumn.ColumnName)
            End Set
        End Property

        Public Property ImportoCredito() As System.Decimal
            Get
                ' Same as ImportoCredito(False): both give GetFieldDec the cell and column name
                ' and differ only in the bolNegative flag.
                Return GetFieldDec(Me(Me.dt760_481.ImportoCreditoColumn), Me.dt760_481.ImportoCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(Me.dt760_481.ImportoCreditoColumn), Value, Me.dt760_481.ImportoCreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that lets the caller choose the bolNegative flag passed to
        ''' GetFieldDec; writes go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property ImportoCredito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_481.ImportoCreditoColumn), Me.dt760_481.ImportoCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RigoRS() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.RigoRSColumn), Me.dt760_481.RigoRSColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.RigoRSColumn), Value, Me.dt760_481.RigoRSColumn.ColumnName)
            End Set
        End Property

        Public Property RigoRU() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.RigoRUColumn), Me.dt760_481.RigoRUColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.RigoRUColumn), Value, Me.dt760_481.RigoRUColumn.ColumnName)
            End Set
        End Property

        Public Property ILIN_Dest() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.ILIN_DestColumn), Me.dt760_481.ILIN_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.ILIN_DestColumn), Value, Me.dt760_481.ILIN_DestColumn.ColumnName)
            End Set
        End Property

        Public Property IP_Dest() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.IP_DestColumn), Me.dt760_481.IP_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.IP_DestColumn), Value, Me.dt760_481.IP_DestColumn.ColumnName)
            End Set
        End Property

        Public Property Rigo_Dest() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.Rigo_DestColumn), Me.dt760_481.Rigo_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.Rigo_DestColumn), Value, Me.dt760_481.Rigo_DestColumn.ColumnName)
            End Set
        End Property

        Public Property ImportoAmount() As System.Decimal
            Get
                ' Equivalent to ImportoAmount(False), with the same GetFieldDec call.
                Return GetFieldDec(Me(Me.dt760_481.ImportoAmountColumn), Me.dt760_481.ImportoAmountColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(Me.dt760_481.ImportoAmountColumn), Value, Me.dt760_481.ImportoAmountColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property ImportoAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_481.ImportoAmountColumn), Me.dt760_481.ImportoAmountColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoRecAmount() As System.Decimal
            Get
                ' Equivalent to ImportoRecAmount(False), with the same GetFieldDec call.
                Return GetFieldDec(Me(Me.dt760_481.ImportoRecAmountColumn), Me.dt760_481.ImportoRecAmountColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(Me.dt760_481.ImportoRecAmountColumn), Value, Me.dt760_481.ImportoRecAmountColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property ImportoRecAmount(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_481.ImportoRecAmountColumn), Me.dt760_481.ImportoRecAmountColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is one of the six primary-key columns, so a new value on a row in the table
        ''' is checked again for uniqueness against the other rows.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(Me.dt760_481.Sys_NumArcColumn), Me.dt760_481.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt760_481.Sys_NumArcColumn), Value, Me.dt760_481.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the auto-increment when the row is created. Setting it by hand
        ''' changes the primary key and must not repeat another row's six-column key.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(Me.dt760_481.Sys_IdentityColumn), Me.dt760_481.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(Me.dt760_481.Sys_IdentityColumn), Value, Me.dt760_481.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic rejects DBNull, so this setter must run before the row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(Me.dt760_481.Sys_NumDicColumn), Me.dt760_481.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(Me.dt760_481.Sys_NumDicColumn), Value, Me.dt760_481.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
