''' <summary>
''' Typed DataSet holding one table, _760_256DataTable, whose rows are _760_256Row objects with one
''' typed property per column. A new instance builds the table through InitClass, with its columns,
''' length limits and a unique key over five columns. The serialization constructor instead rebuilds
''' the table from the "XmlSchema" string in the SerializationInfo, merges it in, and calls InitVars
''' to rebind the cached column fields. Row properties read and write through the table's column
''' accessors and the base-class helpers GetFieldString, GetFieldlong, GetFieldInt and SetField.
''' Both Clone overrides call InitVars so that the cached fields point at the copy's own objects.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_256
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars. It stays Nothing when a deserialized
    ''' schema has no table named "760_256", and the _760_256 property then returns Nothing.
    ''' </summary>
    Private dt760_256 As _760_256DataTable
    
    Public Sub New()
        MyBase.New
        ' InitClass creates and adds the table, so the _760_256 property is not Nothing on a
        ' freshly built instance.
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' When the stored schema string is Nothing, the instance is built exactly like the
        ' parameterless constructor does it, through InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_256")) Is Nothing) Then
                ' The typed constructor used here only copies the table name and sets the base
                ' properties; it adds no columns. The columns arrive through the Merge below,
                ' where MissingSchemaAction.Add adds every column the typed table lacks, while
                ' rows still come from NewRowFromBuilder.
                Me.Tables.Add(New _760_256DataTable(ds.Tables("760_256")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because the column lookups by name find nothing until
            ' the merged columns exist.
            InitVars
        Else
            InitClass
        End If
        ' The remaining serialized content is read into the tables set up above, so this step has
        ' to come last.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by its name, "760_256". CType throws InvalidCastException if a table of
    ''' another type holds that name; a missing table leaves dt760_256 Nothing, and the column
    ''' rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_256 = CType(Me.Tables("760_256"),_760_256DataTable)
        If (Not (dt760_256) Is Nothing) Then
            dt760_256.InitVars
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is set to true so that the unique key added in the table's InitClass is
    ''' checked on every add and change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_256"
        Me.EnforceConstraints = true
        dt760_256 = New _760_256DataTable
        Me.Tables.Add(dt760_256)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
    ''' properties out of serialization; the structure is carried by the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Compares the exact runtime type and returns the first match, or Nothing. For example,
    ''' GetType(_760_256DataTable) finds the table, but GetType(DataTableBase) finds nothing,
    ''' because no table's runtime type is the base class itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_256() As _760_256DataTable
        Get
            Return dt760_256
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' After the base copy, dt760_256 still has to be pointed at the table inside the copy;
        ' InitVars does that.
        Dim clone760_256 As ds760_256 = CType(MyBase.Clone,ds760_256)
        clone760_256.InitVars
        Return clone760_256
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_256DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' There are fourteen column fields. InitClass creates them, and InitVars fills them by
        ''' name lookup. After the New(table) constructor they stay Nothing until InitVars runs.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcVoci As Global.System.Data.DataColumn
        
        Private dcSaldo As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the full column set. Both constructors give the same values to the base-class
        ''' properties, so a table created either way carries identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_256")
            InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Creates no columns and does not call InitClass. The caller must add the columns, as the
        ''' Merge in ds760_256 does, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Columns(name) returns Nothing for an absent name, so any column missing from a merged
        ''' schema leaves its field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodFis = Me.Columns("CodFis")
            dcVoci = Me.Columns("Voci")
            dcSaldo = Me.Columns("Saldo")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinals. Every string column
            ' gets a MaxLength.
            dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            ' With MaxLength set here and on the string columns below, assigning a longer string
            ' throws an ArgumentException. For example, a 12-character CodFis fails against bridator
            ' limit of 11.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the four Chiave columns carry the "PK" extended property. Sys_NumArc belongs to
            ' the unique key below but is not marked.
            dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(dcChiaveMov)
            dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Me.Columns.Add(dcCodFis)
            dcVoci = New Global.System.Data.DataColumn("Voci", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcVoci.MaxLength = 60
            Me.Columns.Add(dcVoci)
            ' Saldo is Int64 with no length limit, and it allows DBNull because AllowDBNull keeps
            ' its default.
            dcSaldo = New Global.System.Data.DataColumn("Saldo", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcSaldo)
            dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' Each new row gets the next value, counting from 1: the first row added gets 1, the
            ' second 2, and so on, unless a value is assigned explicitly.
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and disallows DBNull, so a row must have it set before it
            ' is added while constraints are enforced.
            dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey, which also makes them
            ' non-null and lets FindByKey use Rows.Find. Adding a second row with the same five
            ' values raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_256", New Global.System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property VociColumn() As Global.System.Data.DataColumn
            Get
                Return dcVoci
            End Get
        End Property
        
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return dcSaldo
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because every row is built by NewRowFromBuilder. An index outside 0 to
        ''' Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_256Row
            Get
                Return CType(Me.Rows(index),_760_256Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_256DataTable = CType(MyBase.Clone,_760_256DataTable)
            ' InitVars rebinds the column fields to the copy's own columns, so the copy's typed
            ' accessors read bridator own data.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The new row is detached; it joins the table only through Add_760_256Row, at which point
        ''' the key and non-null rules are checked.
        ''' </summary>
        Public Function New_760_256Row() As _760_256Row
            Return CType(Me.NewRow,_760_256Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it deleted, so no delete is left
        ''' for a later change set.
        ''' </summary>
        Public Sub Remove_760_256Row(ByVal row As _760_256Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_256Row(ByVal row As _760_256Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows as Object; each one can be cast to _760_256Row.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether through NewRow, Add or Merge, becomes a
        ''' _760_256Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_256Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_256Row)
        End Function
        
        ''' <summary>
        ''' The arguments must follow the key column order set in InitClass. Returns Nothing when no
        ''' row matches all five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_256Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_256Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_256Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The table is cached at construction, so every property reaches its column without a
        ''' lookup by name.
        ''' </summary>
        Private dt760_256 As _760_256DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds for rows built by NewRowFromBuilder of _760_256DataTable. The cached
            ' table lets each property reach bridator column without a lookup by name.
            Me.dt760_256 = CType(Me.Table,_760_256DataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter passes the cell value and the column name to a base helper, and every
        ''' setter passes the new value to SetField. MaxLength and non-null rules still apply on
        ''' set.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.FLAGColumn), Me.dt760_256.FLAGColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.FLAGColumn), value, Me.dt760_256.FLAGColumn.ColumnName)
        End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.DatVarColumn), Me.dt760_256.DatVarColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.DatVarColumn), value, Me.dt760_256.DatVarColumn.ColumnName)
        End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.OraVarColumn), Me.dt760_256.OraVarColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.OraVarColumn), value, Me.dt760_256.OraVarColumn.ColumnName)
        End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.FlagEditColumn), Me.dt760_256.FlagEditColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.FlagEditColumn), value, Me.dt760_256.FlagEditColumn.ColumnName)
        End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.ChiavePadreDicColumn), Me.dt760_256.ChiavePadreDicColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.ChiavePadreDicColumn), value, Me.dt760_256.ChiavePadreDicColumn.ColumnName)
        End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.ChiavePadreCustomColumn), Me.dt760_256.ChiavePadreCustomColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.ChiavePadreCustomColumn), value, Me.dt760_256.ChiavePadreCustomColumn.ColumnName)
        End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.ChiaveCustomColumn), Me.dt760_256.ChiaveCustomColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.ChiaveCustomColumn), value, Me.dt760_256.ChiaveCustomColumn.ColumnName)
        End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.ChiaveMovColumn), Me.dt760_256.ChiaveMovColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.ChiaveMovColumn), value, Me.dt760_256.ChiaveMovColumn.ColumnName)
        End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.CodFisColumn), Me.dt760_256.CodFisColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.CodFisColumn), value, Me.dt760_256.CodFisColumn.ColumnName)
        End Set
        End Property
        
        Public Property Voci() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.VociColumn), Me.dt760_256.VociColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.VociColumn), value, Me.dt760_256.VociColumn.ColumnName)
        End Set
        End Property
        
        ''' <summary>
        ''' Passes False for the last helper argument. The overload below lets the caller choose
        ''' that argument.
        ''' </summary>
        Public Property Saldo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_256.SaldoColumn), Me.dt760_256.SaldoColumn.ColumnName, False)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.SaldoColumn), value, Me.dt760_256.SaldoColumn.ColumnName)
        End Set
        End Property
        
        Public ReadOnly Property Saldo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_256.SaldoColumn), Me.dt760_256.SaldoColumn.ColumnName, bolNegative)
        End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_256.Sys_NumArcColumn), Me.dt760_256.Sys_NumArcColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.Sys_NumArcColumn), value, Me.dt760_256.Sys_NumArcColumn.ColumnName)
        End Set
        End Property
        
        ''' <summary>
        ''' Assigning a value replaces the auto-incremented one. A duplicate value is not rejected,
        ''' because this column is not part of the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_256.Sys_IdentityColumn), Me.dt760_256.Sys_IdentityColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.Sys_IdentityColumn), value, Me.dt760_256.Sys_IdentityColumn.ColumnName)
        End Set
        End Property
        
        ''' <summary>
        ''' Must be set on every row before it is added, since the column disallows DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_256.Sys_NumDicColumn), Me.dt760_256.Sys_NumDicColumn.ColumnName)
        End Get
            Set
                Me.SetField(Me(Me.dt760_256.Sys_NumDicColumn), value, Me.dt760_256.Sys_NumDicColumn.ColumnName)
        End Set
        End Property
    End Class
    
End Class
