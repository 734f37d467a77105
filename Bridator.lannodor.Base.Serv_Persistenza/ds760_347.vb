' Defines a typed DataSet holding one table, 760_347, with seventeen columns, along with its typed
' table and row classes. A dataset built in code creates the table and its columns in InitClass. A
' deserialized one takes a different route: it rebuilds the schema from the stored XmlSchema
' entry, merges it into an empty typed table, and only then binds the cached column fields by name
' in InitVars. InitVars must therefore run after the columns exist. Every row is made by the
' table's NewRowFromBuilder override, so each row is a _760_347Row whose properties reach their
' columns through the cached typed table. A five-column primary key backs FindByKey.
Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_347
    Inherits DataSetBase
    
    ''' <summary>
    ''' Typed handle on the single table. InitClass sets it for a new dataset, and InitVars sets it
    ''' after deserialization or cloning. It stays Nothing when a deserialized schema has no 760_347
    ''' table.
    ''' </summary>
    Private dt760_347 As _760_347DataTable
    
    ''' <summary>
    ''' Builds the dataset from scratch, so the table and its columns come from InitClass rather
    ''' than from any stored schema.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' The order of steps matters here. The typed table must be in Tables before Merge, so the
    ''' merged columns land in it. InitVars must follow Merge, so the column fields find those
    ''' columns. GetSerializationData comes last because it fills rows into the tables already
    ''' shaped above.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' Without a stored schema, the table is built from code exactly as in the public
        ' constructor.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' Only the schema is read, so ds carries tables, columns and constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_347")) Is Nothing) Then
                ' The typed table made from ds gets only the name and no columns. It is added
                ' under that same name so that Merge below adds the missing columns into it,
                ' instead of adding a second, plain DataTable.
                Me.Tables.Add(New _760_347DataTable(ds.Tables("760_347")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints the target lacks, which
            ' is how the typed table gets its schema on this path.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the typed field by table name. Tables returns Nothing for a missing name, which the
    ''' check below tolerates. A table found under that name but not of the typed class would fail
    ''' the cast.
    ''' </summary>
    Friend Sub InitVars()
        dt760_347 = CType(Me.Tables("760_347"),_760_347DataTable)
        If (Not (dt760_347) Is Nothing) Then
            dt760_347.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints is on, so the primary key built by the table's InitClass rejects a
    ''' duplicate key as soon as a row is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_347"
        Me.EnforceConstraints = true
        
        dt760_347 = New _760_347DataTable
        Me.Tables.Add(dt760_347)
        
    End Sub
    
    ''' <summary>
    ''' Returning false here and in ShouldSerializeRelations keeps designer serialization from
    ''' persisting the Tables and Relations collections, which InitClass recreates in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Compares exact runtime types, so a table whose type only derives from objtype is not found.
    ''' Returns the first match, or Nothing when none matches. For example,
    ''' GetType(_760_347DataTable) returns this dataset's only table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field, which is Nothing after deserializing a schema that lacked the
    ''' table.
    ''' </summary>
    Public ReadOnly Property _760_347() As _760_347DataTable
        Get
            Return Me.dt760_347
        End Get
    End Property
    
    ''' <summary>
    ''' The base Clone copies the schema into a new ds760_347. InitVars then points the clone's
    ''' field at the clone's own table, found again by name.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_347 = CType(MyBase.Clone,ds760_347)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table whose column fields are either created in InitClass or found by name in
    ''' InitVars. The column properties, the row accessors and FindByKey all rely on those fields
    ''' being set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_347DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcParIva1 As DataColumn
        
        Private dcParIva2 As DataColumn
        
        Private dcParIva3 As DataColumn
        
        Private dcParIva4 As DataColumn
        
        Private dcParIva5 As DataColumn
        
        Private dcParIva6 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Used when the dataset is built in code: the columns are created by InitClass before the
        ''' base properties are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_347")
            Me.InitClass
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento =  0
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Used during deserialization. Only the name is taken from table and no columns are
        ''' created here, so every column field stays Nothing until the dataset's InitVars runs
        ''' after Merge has added the columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento =  0
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Columns are looked up by name. A column missing from the schema leaves bridator field
        ''' Nothing, and the matching row property then fails.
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
            dcParIva1 = Me.Columns("ParIva1")
            dcParIva2 = Me.Columns("ParIva2")
            dcParIva3 = Me.Columns("ParIva3")
            dcParIva4 = Me.Columns("ParIva4")
            dcParIva5 = Me.Columns("ParIva5")
            dcParIva6 = Me.Columns("ParIva6")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            ' Every column is a string element column except the two Int32 system columns at the
            ' end. For example, ParIva1 to ParIva6 each accept at most 11 characters.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked on every assignment, and a longer string throws. For example, a
            ' seven-character DatVar is refused because bridator limit is 6.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is only metadata stored on the column. The key itself is
            ' the constraint added at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK",  true)
            Me.Columns.Add(dcChiavePadreDic)
            
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK",  true)
            Me.Columns.Add(dcChiavePadreCustom)
            
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK",  true)
            Me.Columns.Add(dcChiaveCustom)
            
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK",  true)
            Me.Columns.Add(dcChiaveMov)
            
            dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva1.MaxLength = 11
            Me.Columns.Add(dcParIva1)
            
            dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva2.MaxLength = 11
            Me.Columns.Add(dcParIva2)
            
            dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva3.MaxLength = 11
            Me.Columns.Add(dcParIva3)
            
            dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva4.MaxLength = 11
            Me.Columns.Add(dcParIva4)
            
            dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva5.MaxLength = 11
            Me.Columns.Add(dcParIva5)
            
            dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva6.MaxLength = 11
            Me.Columns.Add(dcParIva6)
            
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            
            ' Each NewRow takes the next number, starting at 1 and rising by 1, so the first new
            ' row gets 1 and the second gets 2. A row created but never added still uses up its
            ' number. No constraint makes these values unique.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed =  1
            dcSys_Identity.AutoIncrementStep =  1
            Me.Columns.Add(dcSys_Identity)
            
            ' AllowDBNull is false and the column has neither a default nor auto-increment, so
            ' Sys_NumDic must be set before the row is added or Rows.Add throws.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(dcSys_NumDic)
            
            ' The final true makes this the table's primary key, which Rows.Find in FindByKey
            ' requires. As a primary key it also stops the five columns from accepting DBNull. It
            ' covers Sys_NumArc as well as the four columns tagged PK. String keys compare under
            ' the table's CaseSensitive setting, false by default, so with that default the keys
            ' "ab" and "AB" collide.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_347", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc},  true))
        End Sub
        
        ''' <summary>
        ''' The column properties hand out the column objects themselves; the row class uses them to
        ''' reach every value.
        ''' </summary>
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
        
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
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
        
        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property
        
        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property
        
        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property
        
        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property
        
        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property
        
        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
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
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted but not yet accepted, and reading a field of
        ''' such a row through the row properties throws.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count-1 throws. The cast holds because NewRowFromBuilder makes
        ''' every row a _760_347Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_347Row
            Get
                Return CType(Me.Rows(index),_760_347Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The base Clone copies the columns, and InitVars then binds the clone's fields to its own
        ''' columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_347DataTable = CType(MyBase.Clone,_760_347DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_347Row() As _760_347Row
            ' The row stays detached until Add_760_347Row, but bridator Sys_Identity is already
            ' assigned.
            Return CType(Me.NewRow,_760_347Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once without marking it Deleted, so the removal leaves
        ''' no deleted row among the table's changes.
        ''' </summary>
        Public Sub Remove_760_347Row(ByVal row As _760_347Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding checks the primary key and throws on a duplicate of the five key values or on
        ''' DBNull in any of them. It also throws when Sys_NumDic was never set.
        ''' </summary>
        Public Sub Add_760_347Row(ByVal row As _760_347Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows directly, so deleted rows not yet accepted appear too. Each item is a
        ''' _760_347Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether through NewRow, Load or Merge, comes from here.
        ''' This is what lets the casts to _760_347Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_347Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which class to use for the row arrays it builds, so those arrays hold
        ''' _760_347Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_347Row)
        End Function
        
        ''' <summary>
        ''' Arguments must follow the constraint's column order. For example, FindByKey("A", "B",
        ''' "C", "D", "001") returns the row whose ChiavePadreDic is "A", ChiavePadreCustom "B",
        ''' ChiaveCustom "C", ChiaveMov "D" and Sys_NumArc "001", or Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_347Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_347Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_347Row
        Inherits DataRowBase
        
        Private dt760_347 As _760_347DataTable
        
        ''' <summary>
        ''' Called from the table's NewRowFromBuilder, so Me.Table is already the typed table when
        ''' it is cached.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Each accessor reaches bridator columns through this cached table.
            dt760_347 = CType(Me.Table,_760_347DataTable)
        End Sub
        
        ''' <summary>
        ''' Every property follows this pattern: the value goes through Me(column), which uses the
        ''' row's current version, so reading a row marked Deleted throws. The column name is passed
        ''' along to the base helper.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_347.FLAGColumn), dt760_347.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.FLAGColumn), value, dt760_347.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_347.DatVarColumn), dt760_347.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.DatVarColumn), value, dt760_347.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_347.OraVarColumn), dt760_347.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.OraVarColumn), value, dt760_347.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_347.FlagEditColumn), dt760_347.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.FlagEditColumn), value, dt760_347.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_347.ChiavePadreDicColumn), dt760_347.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ChiavePadreDicColumn), value, dt760_347.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_347.ChiavePadreCustomColumn), dt760_347.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ChiavePadreCustomColumn), value, dt760_347.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_347.ChiaveCustomColumn), dt760_347.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ChiaveCustomColumn), value, dt760_347.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_347.ChiaveMovColumn), dt760_347.ChiaveMovColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ChiaveMovColumn), value, dt760_347.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ParIva1 to ParIva6 are six parallel columns of up to 11 characters each, none of them
        ''' required.
        ''' </summary>
        Public Property ParIva1() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva1Column), dt760_347.ParIva1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva1Column), value, dt760_347.ParIva1Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva2() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva2Column), dt760_347.ParIva2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva2Column), value, dt760_347.ParIva2Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva3() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva3Column), dt760_347.ParIva3Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva3Column), value, dt760_347.ParIva3Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva4() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva4Column), dt760_347.ParIva4Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva4Column), value, dt760_347.ParIva4Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva5() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva5Column), dt760_347.ParIva5Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva5Column), value, dt760_347.ParIva5Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva6() As String
            Get
                Return GetFieldString(Me(dt760_347.ParIva6Column), dt760_347.ParIva6Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.ParIva6Column), value, dt760_347.ParIva6Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                ' Unlike the two Int32 system columns, this is a string of up to 3 characters and
                ' is part of the primary key.
                Return GetFieldString(Me(dt760_347.Sys_NumArcColumn), dt760_347.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.Sys_NumArcColumn), value, dt760_347.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                ' Reads the number assigned from the auto-increment sequence when the row was
                ' created. Nothing keeps this column unique across rows.
                Return GetFieldInt(Me(dt760_347.Sys_IdentityColumn), dt760_347.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.Sys_IdentityColumn), value, dt760_347.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                ' A new row holds DBNull here until a value is set, since the column has neither a
                ' default nor auto-increment.
                Return GetFieldInt(Me(dt760_347.Sys_NumDicColumn), dt760_347.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_347.Sys_NumDicColumn), value, dt760_347.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
