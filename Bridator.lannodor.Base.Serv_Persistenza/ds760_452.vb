' Typed DataSet holding one table of seventeen columns, plus a typed row class whose properties
' read and write values through base-class helpers. The set can be built two ways: the
' parameterless constructor creates the schema in code through InitClass, while the serialization
' constructor rebuilds it from a stored XML schema and then reads the data. The set, the table and
' each row all cache object references: the table field, the column fields and the owning table.
' Any path that creates objects without running InitClass must therefore call InitVars afterwards,
' which is why deserialization and both Clone overrides do so. Keyed lookup goes through
' FindByKey, which uses the six-column unique constraint.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_452 : Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the only table, set by InitClass or InitVars. It stays Nothing when a
    ''' deserialized schema has no table named "760_452", and in that case the _760_452 property
    ''' also returns Nothing.
    ''' </summary>
    Private dt760_452 As _760_452DataTable

    Sub New()
        ' A fresh instance gets its schema from code, with no rows.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. The schema and the data arrive separately, and the schema has to be in
    ''' place before GetSerializationData can load rows into it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not (strSchema Is Nothing)) Then

            Dim ds As New DataSet
            ' Only the schema is loaded here, into a scratch DataSet, so the tables it holds have
            ' columns but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created from the scratch table's name only, so it starts without
            ' columns. The Merge below supplies them, and adding the typed table first makes Merge
            ' fill it instead of adding a plain DataTable under that name.
            If Not (ds.Tables("760_452") Is Nothing) Then Me.Tables.Add(New _760_452DataTable(ds.Tables("760_452")))

            ' Name and constraint enforcement come from the stored schema instead of the fixed
            ' values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With MissingSchemaAction.Add, columns and any other tables present in the scratch
            ' set are copied into this set, matched by table name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must run after Merge, because only then do the columns that InitVars looks up by
            ' name exist.
            InitVars()

        Else

            ' No stored schema, so the set falls back to the in-code schema as if newly
            ' constructed.
            InitClass()

        End If

        ' Loads the serialized rows into the schema prepared above.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the table field and, through the table's own InitVars, its column fields. If the
    ''' table is absent, the table field stays Nothing and no column is bound.
    ''' </summary>
    Friend Sub InitVars()
        dt760_452 = CType(Tables("760_452"), _760_452DataTable)
        If Not (dt760_452 Is Nothing) Then dt760_452.InitVars()
    End Sub

    Private Sub InitClass()

        ' Name and settings used when the schema is built in code. The deserialization path takes
        ' these from the stored schema instead.
        Me.DataSetName = "ds760_452"

        ' With constraints enforced, adding a row whose six key values match an existing row fails
        ' at once.
        Me.EnforceConstraints = True

        dt760_452 = New _760_452DataTable
        Me.Tables.Add(dt760_452)

    End Sub

    ''' <summary>
    ''' Returning False keeps the DataSet from persisting the Tables collection as a property, since
    ''' the schema is rebuilt in code or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a table whose type
    ''' only derives from objtype does not match. Passing GetType(_760_452DataTable) returns the
    ''' single table. Passing Nothing, or a type that no table has, returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tabella As DataTable
        For Each tabella In Me.Tables
            If (tabella.GetType.Equals(objtype)) Then Return CType(tabella, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_452 As _760_452DataTable
        Get
            Return dt760_452
        End Get
    End Property

    ''' <summary>
    ''' The base clone builds bridator own table objects, so the cached table field is re-read by
    ''' name from the clone's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_452 = CType(MyBase.Clone, ds760_452)

        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_452". It holds one field per column, exposes them through the *Column
    ''' properties, offers typed row creation, add and remove, indexing and key lookup, and makes
    ''' DataTable build _760_452Row objects for every new row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_452DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are bound either by InitClass, when the schema is built in code, or by
        ''' InitVars, when a loaded or cloned schema already owns the columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcRigo As DataColumn
        Private dcImportoF24 As DataColumn
        Private dcImportoCassFisc As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcVersato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns and the key before assigning the base-class settings. Both
        ''' constructors assign the same five settings and should be kept identical.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_452")
            InitClass()
            ' These properties belong to DataTableBase and are used there, not in this class.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and does not run InitClass, so the new table has
        ''' no columns or constraint. The caller must add columns, as the deserialization Merge
        ''' does, and call InitVars before any row property is used.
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
        ''' Binds the cached column fields by name. A column missing from a loaded schema leaves
        ''' bridator field Nothing, and any row property using it then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcRigo = Columns("Rigo")
            dcImportoF24 = Columns("ImportoF24")
            dcImportoCassFisc = Columns("ImportoCassFisc")
            dcILIN_Dest = Columns("ILIN_Dest")
            dcIP_Dest = Columns("IP_Dest")
            dcVersato = Columns("Versato")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            ' Each string column gets a MaxLength, so setting a longer value fails. For example,
            ' FLAG accepts "S" but rejects "SI".
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the four business-key columns. Sys_NumArc and
            ' Sys_Identity are in the unique constraint below but carry no such entry.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigo.MaxLength = 85
            Columns.Add(dcRigo)

            ' The amount columns have no length limit and accept DBNull, which the row getters
            ' pass through GetFieldDec.
            dcImportoF24 = New DataColumn("ImportoF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoF24)

            dcImportoCassFisc = New DataColumn("ImportoCassFisc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoCassFisc)

            dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcILIN_Dest.MaxLength = 3
            Columns.Add(dcILIN_Dest)

            dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIP_Dest.MaxLength = 3
            Columns.Add(dcIP_Dest)

            dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVersato.MaxLength = 1
            Columns.Add(dcVersato)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity cannot be null and is numbered automatically. In a new, empty table,
            ' successive NewRow calls give 1, 2, 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic cannot be null and has no default value, so adding a row without setting
            ' it fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Primary key over six columns, so Rows.Find works; FindByKey must pass bridator values
            ' in this same column order. Sys_Identity is generated per row, so rows with equal
            ' business keys and Sys_NumArc can still coexist. Sys_NumDic is not part of the
            ' key.
            Constraints.Add(New UniqueConstraint("Uqc760_452", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' The *Column accessors return the cached fields. Each returns Nothing if InitVars ran
        ''' against a schema that lacks that column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property RigoColumn As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property ImportoF24Column As DataColumn
            Get
                Return dcImportoF24
            End Get
        End Property

        Public ReadOnly Property ImportoCassFiscColumn As DataColumn
            Get
                Return dcImportoCassFisc
            End Get
        End Property

        Public ReadOnly Property ILIN_DestColumn As DataColumn
            Get
                Return dcILIN_Dest
            End Get
        End Property

        Public ReadOnly Property IP_DestColumn As DataColumn
            Get
                Return dcIP_Dest
            End Get
        End Property

        Public ReadOnly Property VersatoColumn As DataColumn
            Get
                Return dcVersato
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Access is by position. An index outside 0 to Count-1 throws, and rows marked Deleted can
        ''' still be returned.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _760_452Row
            Get
                Return CType(Rows(index), _760_452Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base clone copies only the schema into a new instance, so the column fields are
            ' rebound on the clone, as the data set's Clone does for its table field.
            Dim cln As _760_452DataTable = CType(MyBase.Clone, _760_452DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' The row comes from NewRowFromBuilder and is detached until it is added. Its Sys_Identity
        ''' value is already assigned at this point.
        ''' </summary>
        Public Function New_760_452Row() As _760_452Row
            Return CType(NewRow, _760_452Row)
        End Function

        Public Sub Remove_760_452Row(ByVal row As _760_452Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete is left to accept or reject.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_452Row(ByVal row As _760_452Row)
            ' Adding checks the unique key and the non-null columns. A row whose six key values
            ' equal an existing row's is rejected.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows as Object. Each item is a _760_452Row because of the row-type
            ' overrides below.
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every NewRow, which makes each row typed and caches the table
        ''' in it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_452Row(builder)
        End Function

        Protected Overrides Function [GetRowType]() As System.Type
            Return GetType(_760_452Row)
        End Function

        ''' <summary>
        ''' Values must follow the constraint's column order. Because the generated Sys_Identity is
        ''' part of the key, a caller needs it to find a row. For example, FindByKey("A", "B", "C",
        ''' "D", "E", 1) returns the row with those six values, or Nothing if none matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_452Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _760_452Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the base helpers, passing
    ''' the column name along.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_452Row : Inherits DataRowBase

        ''' <summary>
        ''' Owning table, whose column fields every property below depends on.
        ''' </summary>
        Private dt760_452 As _760_452DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row caches bridator typed table at construction. Every property goes through that
            ' table's column fields, so those fields must already be bound.
            dt760_452 = CType(Me.Table, _760_452DataTable)
        End Sub

        Public Property FLAG As System.String
            Get
                Return GetFieldString(Me(dt760_452.FLAGColumn), dt760_452.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.FLAGColumn), Value, dt760_452.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As System.String
            Get
                Return GetFieldString(Me(dt760_452.DatVarColumn), dt760_452.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.DatVarColumn), Value, dt760_452.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As System.String
            Get
                Return GetFieldString(Me(dt760_452.OraVarColumn), dt760_452.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.OraVarColumn), Value, dt760_452.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As System.String
            Get
                Return GetFieldString(Me(dt760_452.FlagEditColumn), dt760_452.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.FlagEditColumn), Value, dt760_452.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic As System.String
            Get
                Return GetFieldString(Me(dt760_452.ChiavePadreDicColumn), dt760_452.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.ChiavePadreDicColumn), Value, dt760_452.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom As System.String
            Get
                Return GetFieldString(Me(dt760_452.ChiavePadreCustomColumn), dt760_452.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.ChiavePadreCustomColumn), Value, dt760_452.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As System.String
            Get
                Return GetFieldString(Me(dt760_452.ChiaveCustomColumn), dt760_452.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.ChiaveCustomColumn), Value, dt760_452.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov As System.String
            Get
                Return GetFieldString(Me(dt760_452.ChiaveMovColumn), dt760_452.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.ChiaveMovColumn), Value, dt760_452.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Rigo As System.String
            Get
                Return GetFieldString(Me(dt760_452.RigoColumn), dt760_452.RigoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.RigoColumn), Value, dt760_452.RigoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter always passes False for the negative flag. The parameterized overload that
        ''' follows reads the same column but lets the caller choose that flag.
        ''' </summary>
        Public Property ImportoF24 As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_452.ImportoF24Column), dt760_452.ImportoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt760_452.ImportoF24Column), Value, dt760_452.ImportoF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that shares its name with the settable ImportoF24 and differs only by
        ''' its parameter. What bolNegative changes is decided inside GetFieldDec.
        ''' </summary>
        Public ReadOnly Property [ImportoF24](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_452.ImportoF24Column), dt760_452.ImportoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoCassFisc As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_452.ImportoCassFiscColumn), dt760_452.ImportoCassFiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt760_452.ImportoCassFiscColumn), Value, dt760_452.ImportoCassFiscColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the ImportoF24 overload, for ImportoCassFisc.
        ''' </summary>
        Public ReadOnly Property [ImportoCassFisc](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_452.ImportoCassFiscColumn), dt760_452.ImportoCassFiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ILIN_Dest As System.String
            Get
                Return GetFieldString(Me(dt760_452.ILIN_DestColumn), dt760_452.ILIN_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.ILIN_DestColumn), Value, dt760_452.ILIN_DestColumn.ColumnName)
            End Set
        End Property

        Public Property IP_Dest As System.String
            Get
                Return GetFieldString(Me(dt760_452.IP_DestColumn), dt760_452.IP_DestColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.IP_DestColumn), Value, dt760_452.IP_DestColumn.ColumnName)
            End Set
        End Property

        Public Property Versato As System.String
            Get
                Return GetFieldString(Me(dt760_452.VersatoColumn), dt760_452.VersatoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.VersatoColumn), Value, dt760_452.VersatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc As System.String
            Get
                Return GetFieldString(Me(dt760_452.Sys_NumArcColumn), dt760_452.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_452.Sys_NumArcColumn), Value, dt760_452.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity replaces the generated number and changes the row's key, so the new
        ''' value can collide with another row's key under the unique constraint.
        ''' </summary>
        Public Property Sys_Identity As System.Int32
            Get
                Return GetFieldInt(Me(dt760_452.Sys_IdentityColumn), dt760_452.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_452.Sys_IdentityColumn), Value, dt760_452.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is not part of the key, but because the column allows no nulls it must be set
        ''' before the row is added.
        ''' </summary>
        Public Property Sys_NumDic As System.Int32
            Get
                Return GetFieldInt(Me(dt760_452.Sys_NumDicColumn), dt760_452.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_452.Sys_NumDicColumn), Value, dt760_452.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
