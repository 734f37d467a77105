' Defines a typed DataSet that holds one table named "760_132", with its typed table and typed row
' classes nested inside. The outer class builds the table when constructed, or rebuilds it from an
' embedded XML schema when deserialized. It keeps a cached reference to that table, which InitVars
' must refresh whenever the Tables collection is rebuilt, as after Clone. The table class creates
' thirteen columns, a three-column primary key and cached column references. Every row the table
' creates is a _760_132Row, whose properties read and write fields through those cached columns
' and the base-class accessors.
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_132
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_132 property. It stays Nothing when a deserialized schema holds no table of that name.
    ''' </summary>
    Private dt760_132 As _760_132DataTable

    ''' <summary>
    ''' Default path: InitClass creates a fresh, empty typed table.
    ''' </summary>
    Public Sub New()
        InitClass
    End Sub

#Region "Serialization"
    ''' <summary>
    ''' Rebuilds the set from a schema string stored in the serialization info, so the typed table
    ''' classes come back instead of plain DataTables.
    ''' </summary>
    Protected Sub New(info as SerializationInfo, context as StreamingContext)
        ' The schema travels as a string under the "XmlSchema" key. When it is absent, the set
        ' falls back to the same layout as the default constructor.
        Dim strSchema as String = CType(info.GetValue("XmlSchema", GetType(string)), string)
        If strSchema Is Nothing = False Then
            Dim ds as DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("760_132") Is Nothing Then
                ' The typed table is added before Merge so that Merge fills this instance instead
                ' of adding a plain DataTable of the same name. It starts with no columns, and
                ' Merge adds them because MissingSchemaAction.Add allows it.
                Me.Tables.Add(New _760_132DataTable(ds.Tables("760_132")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds was loaded with ReadXmlSchema only, so this brings over columns and constraints
            ' but no rows.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because the column references can only be bound once the
            ' columns exist.
            InitVars
        Else
            InitClass
        End If
        ' Runs in both branches, after the tables are in place.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

    ''' <summary>
    ''' Rebinds the cached table by name and then, through the table's own InitVars, its column
    ''' references. A missing table leaves the field Nothing and skips the column binding.
    ''' </summary>
    Friend Sub InitVars()
        dt760_132 = CType(Me.Tables("760_132"), _760_132DataTable)
        If Not dt760_132 Is Nothing Then _
            dt760_132.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the layout from scratch. EnforceConstraints True makes the table's primary key reject
    ''' rows with a duplicate key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_132"
        Me.EnforceConstraints = true

        dt760_132 = New _760_132DataTable()
        Me.Tables.Add(dt760_132)
    End Sub

    ''' <summary>
    ''' Returning False keeps designer-style property serialization from writing the Tables and
    ''' Relations collections. The tables are rebuilt by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
   ''' <summary>
   ''' Matches on the exact runtime type, so a table whose type only derives from objtype is not
   ''' returned. The first match wins, and Nothing comes back when none matches. Example: passing
   ''' GetType(_760_132DataTable) returns the table that InitClass added.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As System.Type) As bridator.Framework.Base.Serv_DefBase.DataTableBase

      Dim Tabella As DataTable

      For Each Tabella In Me.Tables
         If Tabella.GetType Is objtype Then Return CType(Tabella, bridator.Framework.Base.Serv_DefBase.DataTableBase)
      Next

      Return Nothing
   End Function

    Public ReadOnly Property _760_132() As _760_132DataTable
        Get
            Return dt760_132
        End Get
    End Property

    ''' <summary>
    ''' InitVars rebinds the copy's cached table and column references by name, so they point at the
    ''' objects the copy actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln as ds760_132 = CType(MyBase.Clone, ds760_132)
        cln.InitVars
        Return cln
    End Function
        
    ''' <summary>
    ''' Typed table. Because it implements IEnumerable, it can be walked directly with For Each,
    ''' yielding its rows.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _760_132DataTable
        Inherits bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references, filled by InitClass for a new table or by InitVars for a cloned or
        ''' deserialized one. The Column properties and every row property read through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcRigo As DataColumn
        Private dcKeyDic As DataColumn
        Private dcQuadroRif As DataColumn
        Private dcCodAtt As DataColumn
        Private dcDescrAtt As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Used by the set's default constructor: builds the columns, then assigns fixed database
        ''' and program settings that are defined on the base class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_132")
            InitClass

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from table. Columns are not created here; they arrive later through
        ''' Merge in the set's serialization constructor and are bound by InitVars.
        ''' </summary>
        Friend Sub New(table as DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks columns up by name. Any column that is absent leaves bridator field Nothing, and the
        ''' matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcRigo = Me.Columns("Rigo")
            dcKeyDic = Me.Columns("KeyDic")
            dcQuadroRif = Me.Columns("QuadroRif")
            dcCodAtt = Me.Columns("CodAtt")
            dcDescrAtt = Me.Columns("DescrAtt")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Every string column gets a MaxLength, which DataColumn enforces whenever a value is
        ''' stored. For example, "AB" cannot be stored in FLAG, whose limit is 1.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 6
            ' The "PK" extended property marks only ChiavePadre, while the constraint added at the
            ' end keys on three columns.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcRigo = New DataColumn("Rigo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRigo.MaxLength = 195
            Me.Columns.Add(dcRigo)
            dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            Me.Columns.Add(dcKeyDic)
            dcQuadroRif = New DataColumn("QuadroRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQuadroRif.MaxLength = 2
            Me.Columns.Add(dcQuadroRif)
            dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Me.Columns.Add(dcCodAtt)
            dcDescrAtt = New DataColumn("DescrAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrAtt.MaxLength = 46
            Me.Columns.Add(dcDescrAtt)
            ' Auto-increment from seed 1 with step 1, so in a fresh table the first new row gets
            ' 1, the next 2, and so on, without any value being set by hand.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)
            ' The final True makes this the primary key, which also sets AllowDBNull False on all
            ' three key columns. A row therefore needs ChiavePadre, Sys_ProcessId and
            ' Sys_UserNumber set before it is added, and FindByKey depends on this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_132", New DataColumn() {dcChiavePadre, dcSys_ProcessId, dcSys_UserNumber}, true))
        End Sub

        ''' <summary>
        ''' The Column accessors return the cached references, so they are Nothing until InitClass
        ''' or InitVars has run.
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property

        Public ReadOnly Property QuadroRifColumn() As DataColumn
            Get
                Return dcQuadroRif
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property

        Public ReadOnly Property DescrAttColumn() As DataColumn
            Get
                Return dcDescrAtt
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' NewRowFromBuilder creates every row as a _760_132Row, so the cast holds. An index
        ''' outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(index as Integer) As _760_132Row
            Get
                Return CType(Me.Rows(index), _760_132Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars rebinds the copy's cached column references by name to the columns the copy
        ''' holds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln as _760_132DataTable = CType(MyBase.Clone, _760_132DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The row is detached until Add_760_132Row is called. Bridator Sys_Identity value is already
        ''' assigned.
        ''' </summary>
        Public Function New_760_132Row() As _760_132Row
            Return CType(Me.NewRow, _760_132Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes and accepts the row at once, so no Deleted-state row remains for
        ''' change tracking.
        ''' </summary>
        Public Sub Remove_760_132Row(row As _760_132Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the primary key. A null key column, or a
        ''' ChiavePadre/Sys_ProcessId/Sys_UserNumber triple already present, throws, and a row
        ''' created by another table is rejected.
        ''' </summary>
        Public Sub Add_760_132Row(row As _760_132Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields every row in Rows, including rows marked Deleted, each of which is a _760_132Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, which is why all rows are _760_132Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder as DataRowBuilder) As DataRow
            Return New _760_132Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_132Row)
        End Function

        ''' <summary>
        ''' The values must follow the key's column order: ChiavePadre, Sys_ProcessId,
        ''' Sys_UserNumber. Example: FindByKey("A", 7, 3) returns the row holding exactly those
        ''' three values, or Nothing when no row does.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _760_132Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_ProcessId, Sys_UserNumber}), _760_132Row)
        End Function

    End Class
    
    ''' <summary>
    ''' Typed row. Each property reaches its field through the owning table's cached column
    ''' reference.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _760_132Row
        Inherits bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_132 As _760_132DataTable

        ''' <summary>
        ''' Caches the typed table so each property can reach bridator column without casting Me.Table
        ''' again.
        ''' </summary>
        Friend Sub New(rb as DataRowBuilder)
            MyBase.New(rb)
            dt760_132 = CType(Me.Table, _760_132DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current field value, read with Me(column), and the column name to
        ''' the base accessor. Each setter passes the field, the new value and the column name to
        ''' SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_132.FLAGColumn), dt760_132.FLAGColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.FLAGColumn), Value, dt760_132.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as FLAG. Only the column and its MaxLength differ from property to
        ''' property.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_132.DatVarColumn), dt760_132.DatVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.DatVarColumn), Value, dt760_132.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_132.OraVarColumn), dt760_132.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.OraVarColumn), Value, dt760_132.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_132.FlagEditColumn), dt760_132.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.FlagEditColumn), Value, dt760_132.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is one of the three primary-key columns, so it cannot be null once the row
        ''' is added, and together with the other two it must stay unique across rows.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_132.ChiavePadreColumn), dt760_132.ChiavePadreColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.ChiavePadreColumn), Value, dt760_132.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property Rigo() As String
            Get
                Return GetFieldString(Me(dt760_132.RigoColumn), dt760_132.RigoColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.RigoColumn), Value, dt760_132.RigoColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(dt760_132.KeyDicColumn), dt760_132.KeyDicColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.KeyDicColumn), Value, dt760_132.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property QuadroRif() As String
            Get
                Return GetFieldString(Me(dt760_132.QuadroRifColumn), dt760_132.QuadroRifColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.QuadroRifColumn), Value, dt760_132.QuadroRifColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt760_132.CodAttColumn), dt760_132.CodAttColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.CodAttColumn), Value, dt760_132.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property DescrAtt() As String
            Get
                Return GetFieldString(Me(dt760_132.DescrAttColumn), dt760_132.DescrAttColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_132.DescrAttColumn), Value, dt760_132.DescrAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the table's auto-increment when the row is created; a value set here
        ''' replaces the generated one.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_132.Sys_IdentityColumn), dt760_132.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Me(dt760_132.Sys_IdentityColumn), Value, dt760_132.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key together with ChiavePadre and Sys_UserNumber. It is an Integer
        ''' field that the key makes non-null, so it must be set before the row is added.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_132.Sys_ProcessIdColumn), dt760_132.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Me(dt760_132.Sys_ProcessIdColumn), Value, dt760_132.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key column. Rows that differ only in this value are distinct keys, so (ChiavePadre
        ''' "A", process 7, user 3) and ("A", 7, 4) can coexist.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_132.Sys_UserNumberColumn), dt760_132.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Me(dt760_132.Sys_UserNumberColumn), Value, dt760_132.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class
    
End Class
