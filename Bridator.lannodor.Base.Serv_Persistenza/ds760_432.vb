' Defines a typed DataSet around one table named "760_432", together with a typed table class and
' a typed row class. A new dataset builds the table and its twelve columns in InitClass. A
' deserialized one rebuilds the table from the stored XML schema, merges the schema into it and
' then calls InitVars, which finds the table and its column fields again by name. Clone also calls
' InitVars, so the cached fields refer to the clone's own objects. The table's NewRowFromBuilder
' override makes the table produce _760_432Row objects, whose properties pass values through the
' base-class field helpers, and a five-column unique constraint serves as the primary key for
' FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_432
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached typed table behind the _760_432 property. InitClass and InitVars are the only places
    ''' that assign it, so it has to be refreshed whenever the Tables collection gets new table
    ''' objects.
    ''' </summary>
    Private dt760_432 As _760_432DataTable

    ''' <summary>
    ''' A new instance gets its table and columns straight from InitClass, with no schema lookup or
    ''' merge.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema text stored under XmlSchema drives the rebuild, and
    ''' GetSerializationData afterwards loads the saved row data into whatever tables now exist.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only a table named 760_432 is wrapped in the typed class. Adding the wrapper before
            ' Merge means the merge, which matches tables by name, fills this typed instance
            ' instead of adding a plain DataTable.
            If (Not (ds.Tables("760_432")) Is Nothing) Then
                Me.Tables.Add(New _760_432DataTable(ds.Tables("760_432")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns and constraints into the typed
            ' table, which starts without columns because its second constructor skips InitClass.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after Merge, because only then do the named columns exist for
            ' its lookups.
            Me.InitVars()
        Else
            ' Reached when the stored schema value is Nothing, and gives the same layout a new
            ' instance gets.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. A missing name leaves the field Nothing and skips column
    ''' binding, while a same-named table that is not the typed class makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_432 = CType(Me.Tables("760_432"), _760_432DataTable)
        If (Not (Me.dt760_432) Is Nothing) Then
            Me.dt760_432.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_432"
        ' Turning constraints on here makes the unique key added by the table's InitClass active
        ' from the start, so duplicate keys fail as soon as rows are added.
        Me.EnforceConstraints = True
        Me.dt760_432 = New _760_432DataTable()
        Me.Tables.Add(Me.dt760_432)
    End Sub


    ''' <summary>
    ''' The constructors rebuild the tables and relations, so these collections are reported as not
    ''' needing to be persisted as properties.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches on the exact runtime type, so it returns the first table whose type equals objtype
    ''' and Nothing otherwise. For example, GetType(_760_432DataTable) returns the typed table, but
    ''' GetType(DataTableBase) only matches a table whose runtime type is exactly DataTableBase.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.[GetType](), objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _760_432() As _760_432DataTable
        Get
            Return Me.dt760_432
        End Get
    End Property

    ''' <summary>
    ''' The clone's table objects differ from this instance's, so InitVars rereads them from the
    ''' clone's Tables collection. Without it, the _760_432 property of the clone would not point at
    ''' the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_432 = DirectCast(MyBase.Clone(), ds760_432)
        cln.InitVars()
        Return cln
    End Function


    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_432DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column references are filled either by InitClass, when the columns are created, or by
        ''' InitVars, when the columns are looked up by name. The Column properties and every row
        ''' accessor read only these fields.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcI_CodTrib As Global.System.Data.DataColumn
        Private dcI_Comp As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass. It creates the columns and then sets the base-class
        ''' settings. The name 760_432 is the key the dataset later uses to find this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_432")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used for a table taken from a deserialized schema. Only the name of the given table is
        ''' used and no columns are created here; they arrive with the dataset's Merge and are bound
        ''' later by InitVars. The base settings are the same as in the other constructor.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each lookup is by column name, and a name absent from the table leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcI_CodTrib = MyBase.Columns("I_CodTrib")
            Me.dcI_Comp = MyBase.Columns("I_Comp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength caps string length per column. For example, a seven-character value for
            ' DatVar is rejected because 7 exceeds 6.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is only metadata for code that reads ExtendedProperties.
            ' DataTable itself does not act on it; the working key is the unique constraint below.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcI_CodTrib = New Global.System.Data.DataColumn("I_CodTrib", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcI_CodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcI_CodTrib)
            ' An Int64 column with no length cap that accepts DBNull, unlike the two Int32 columns
            ' that follow.
            Me.dcI_Comp = New Global.System.Data.DataColumn("I_Comp", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI_Comp)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Auto-increment fills this key part when a row is created. With seed 1 and step 1,
            ' the first two rows made by New_760_432Row get 1 and then 2.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' There is no default or auto-increment here, so a caller must set Sys_NumDic before
            ' adding the row while constraints are enforced.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this composite constraint the table's primary key. Rows.Find in
            ' FindByKey depends on it and expects bridator values in exactly this column order. A
            ' duplicate five-part key, or a Nothing in any of these columns, is rejected while
            ' EnforceConstraints is True.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_432", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property I_CodTribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CodTrib
            End Get
        End Property

        Public ReadOnly Property I_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Comp
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so it includes rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index lookup through Rows. An out-of-range index throws, and the DirectCast succeeds for
        ''' rows this table created because NewRowFromBuilder makes them typed.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_432Row
            Get
                Return DirectCast(Me.Rows(index), _760_432Row)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_432DataTable = DirectCast(MyBase.Clone(), _760_432DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The returned row is detached until Add_760_432Row. Sys_Identity already holds its
        ''' auto-increment value, but Sys_NumDic still has to be set.
        ''' </summary>
        Public Function New_760_432Row() As _760_432Row
            Return DirectCast(Me.NewRow(), _760_432Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it deleted,
        ''' so no pending delete remains in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_432Row(ByVal row As _760_432Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the column and key checks. A row whose five key values repeat an existing
        ''' row's fails while constraints are enforced.
        ''' </summary>
        Public Sub Add_760_432Row(ByVal row As _760_432Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the raw Rows collection, so each item comes back as Object and callers cast
        ''' it to _760_432Row.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow and row loading call this hook, which is why the table's rows come back as the
        ''' typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_432Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_432Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has these key values. Sys_Identity is passed as Int32 to
        ''' match the column type, for example FindByKey(a, b, c, n, 3) looks for the row whose
        ''' identity is 3.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_432Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_432Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_432Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once from the owning table, and a DataRow keeps the same table for its whole life,
        ''' so this reference does not go stale.
        ''' </summary>
        Private dt760_432 As _760_432DataTable

        ''' <summary>
        ''' The row caches bridator typed table once, and every property accessor reads bridator column
        ''' through that reference.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_432 = CType(Me.Table, _760_432DataTable)
        End Sub

        ''' <summary>
        ''' Every accessor follows one pattern: the raw value, possibly DBNull, is handed to a
        ''' base-class helper together with the column name, and that helper performs the conversion
        ''' or the write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.FLAGColumn), Me.dt760_432.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.FLAGColumn), value, Me.dt760_432.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.DatVarColumn), Me.dt760_432.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.DatVarColumn), value, Me.dt760_432.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.OraVarColumn), Me.dt760_432.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.OraVarColumn), value, Me.dt760_432.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.FlagEditColumn), Me.dt760_432.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.FlagEditColumn), value, Me.dt760_432.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.ChiavePadreDicColumn), Me.dt760_432.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.ChiavePadreDicColumn), value, Me.dt760_432.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.ChiavePadreCustomColumn), Me.dt760_432.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.ChiavePadreCustomColumn), value, Me.dt760_432.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.ChiaveCustomColumn), Me.dt760_432.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.ChiaveCustomColumn), value, Me.dt760_432.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property I_CodTrib() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.I_CodTribColumn), Me.dt760_432.I_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.I_CodTribColumn), value, Me.dt760_432.I_CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long value is read through GetFieldLong, and writes go through the shared SetField
        ''' helper with the column name.
        ''' </summary>
        Public Property I_Comp() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_432.I_CompColumn), Me.dt760_432.I_CompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt760_432.I_CompColumn), value, Me.dt760_432.I_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative as an extra argument to GetFieldLong, which
        ''' defines its effect.
        ''' </summary>
        Public ReadOnly Property I_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_432.I_CompColumn), Me.dt760_432.I_CompColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_432.Sys_NumArcColumn), Me.dt760_432.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_432.Sys_NumArcColumn), value, Me.dt760_432.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment. Writing a value that repeats another row's five-part
        ''' key fails while the unique constraint is enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_432.Sys_IdentityColumn), Me.dt760_432.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt760_432.Sys_IdentityColumn), value, Me.dt760_432.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column disallows DBNull, so this must be set on every new row before it is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_432.Sys_NumDicColumn), Me.dt760_432.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt760_432.Sys_NumDicColumn), value, Me.dt760_432.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
