' Defines a typed, serializable data set holding one table named "760_264", along with its typed
' table and row classes. The default constructor builds the table's twelve columns and its
' five-column key in code. The serialization constructor instead rebuilds them from an XML schema
' string, merges that schema in, and then lets InitVars bind the cached column fields. Rows read
' and write values through the owning table's column fields and the base row helpers. So after any
' path that creates or copies tables, such as deserialization or Clone, InitVars must run before
' row properties are used.
Option Explicit On
Option Strict On

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_264
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table. It stays Nothing if a deserialized schema has no "760_264" table, and
    ''' the _760_264 property then returns Nothing.
    ''' </summary>
    Private dt760_264 As _760_264DataTable

    ''' <summary>
    ''' Builds the table in code through InitClass, so no schema string is involved.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the data set from serialized state. The schema is applied first and the row data is
    ''' read last by the base class.
    ''' </summary>
    Protected Sub New(ByVal info As _
                      System.Runtime.Serialization.SerializationInfo, ByVal context As _
                      System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists, so the Else branch
        ' runs only when the entry is stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)


        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that the merged columns and rows land in
            ' the typed instance rather than in a plain DataTable. The table constructor used here
            ' copies only the name, so the table starts with no columns.
            If (Not (ds.Tables("760_264")) Is Nothing) Then
                Me.Tables.Add(New _760_264DataTable(ds.Tables("760_264")))
            End If
            MyBase.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column and constraint of the schema is added to
            ' the empty typed table. If this merge is skipped, the table keeps no columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because the columns InitVars looks up by name exist only after
            ' it.
            Me.InitVars()
        Else
            InitClass()
        End If
        ' Row data is read only after the schema is in place, so it fills the typed table.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table field by name, then rebinds that table's column fields. Both Clone
    ''' and the serialization constructor depend on it.
    ''' </summary>
    Friend Sub InitVars()

        dt760_264 = CType(MyBase.Tables("760_264"), _760_264DataTable)

        If (Not dt760_264 Is Nothing) Then
            dt760_264.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Default schema: sets the name, turns on constraint checking and adds one fresh typed table
    ''' whose constructor builds all columns.
    ''' </summary>
    Private Sub InitClass()

        MyBase.DataSetName = "ds760_264"
        MyBase.EnforceConstraints = True
        dt760_264 = New _760_264DataTable()
        Me.Tables.Add(dt760_264)

    End Sub
    ''' <summary>
    ''' Returns False so the Tables and Relations properties are not persisted on their own; the
    ''' schema string carries them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Matches the exact runtime type only, because Is compares Type objects. A table of a derived
    ''' type does not match, and Nothing is returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As DataTable

        For Each dt In Me.Tables
            If dt.GetType() Is objtype Then
                Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    Public ReadOnly Property _760_264() As _760_264DataTable
        Get
            Return (dt760_264)
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_264
        cln = CType(MyBase.Clone, ds760_264)
        ' The base clone builds bridator own tables, so the cached table field is rebound to the
        ' copy's table.
        cln.InitVars()
        Return cln
    End Function
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_264DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds the full column set and key through InitClass, then sets the base-class
        ''' properties. The second constructor sets the same values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_264")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Takes only the name of the given table, not its columns; the caller must supply columns
        ''' (as Merge does) and then call InitVars.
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
        ''' Used whenever the columns were not created by InitClass itself, for example after a
        ''' schema merge or a clone.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the table leaves bridator field
            ' Nothing, and the matching row property then fails.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcImporto = MyBase.Columns("Importo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order and keeps a field for each one; the row properties
        ''' read these fields.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes DataTable reject longer strings. For example, "AB" in FLAG throws,
            ' because the limit is 1.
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
            ' Only three of the five key columns carry the "PK" extended property; Sys_NumArc and
            ' Sys_Identity do not, although they are part of the key below.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            ' Int64 and with no length limit, unlike the string columns around it.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on inside this
            ' table. Those numbers make the key unique even when the other four key columns
            ' repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Not nullable and with no default value, so a row added without a value here makes
            ' Rows.Add throw.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this constraint the table's primary key, which also makes
            ' all five columns non-nullable. FindByKey depends on this key and on its column
            ' order.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_264", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the position; an index out of range throws from the rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_264Row
            Get
                Return (CType(MyBase.Rows(index), _760_264Row))
            End Get
        End Property

        ''' <summary>
        ''' The copy gets its own columns, so InitVars rebinds its fields, as the data set's Clone
        ''' does.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_264DataTable
            cln = CType(MyBase.Clone, _760_264DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row. It is detached
        ''' until Add_760_264Row, but it already has its Sys_Identity value.
        ''' </summary>
        Public Function New_760_264Row() As _760_264Row
            Return (CType(Me.NewRow, _760_264Row))
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so
        ''' no pending delete stays for it.
        ''' </summary>
        Public Sub Remove_760_264Row(ByVal row As _760_264Row)
            MyBase.Rows.Remove(row)
        End Sub


        Public Sub Add_760_264Row(ByVal row As _760_264Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as DataRow objects; a For Each with a typed loop variable casts each
        ''' one.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' This and GetRowType make every row created by this table an instance of _760_264Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_264Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_264Row)
        End Function

        ''' <summary>
        ''' The values must come in the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Nothing is returned when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_264Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_264Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_264Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Owning table. Every property below reaches its column through it, so a row whose table
        ''' has unbound column fields fails on access.
        ''' </summary>
        Private dt760_264 As _760_264DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The row keeps bridator owning table and reaches every field through that table's
            ' column fields.
            dt760_264 = CType(Me.Table, _760_264DataTable)

        End Sub

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to a base helper. Each
        ''' setter passes the new value, the current cell value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.FLAGColumn), dt760_264.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.FLAGColumn), Value, dt760_264.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.DatVarColumn), dt760_264.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.DatVarColumn), Value, dt760_264.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.OraVarColumn), dt760_264.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.OraVarColumn), Value, dt760_264.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.FlagEditColumn), dt760_264.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.FlagEditColumn), Value, dt760_264.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.ChiavePadreDicColumn), dt760_264.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.ChiavePadreDicColumn), Value, dt760_264.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.ChiavePadreCustomColumn), dt760_264.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.ChiavePadreCustomColumn), Value, dt760_264.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.ChiaveCustomColumn), dt760_264.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.ChiaveCustomColumn), Value, dt760_264.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.CodFisColumn), dt760_264.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.CodFisColumn), Value, dt760_264.CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes False as the last argument; the overload below lets the caller choose that
        ''' argument instead.
        ''' </summary>
        Public Property Importo() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_264.ImportoColumn), dt760_264.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_264.ImportoColumn), Value, dt760_264.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only, because it only changes the last argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_264.ImportoColumn), dt760_264.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_264.Sys_NumArcColumn), dt760_264.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_264.Sys_NumArcColumn), Value, dt760_264.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is normally filled by auto-increment. Setting it by hand can break the
        ''' uniqueness of the primary key and makes the assignment throw.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_264.Sys_IdentityColumn), dt760_264.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt760_264.Sys_IdentityColumn), Value, dt760_264.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_264.Sys_NumDicColumn), dt760_264.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt760_264.Sys_NumDicColumn), Value, dt760_264.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
