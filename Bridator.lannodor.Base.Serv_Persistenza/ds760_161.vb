' Defines a typed ADO.NET data set with one table, "760_161", and declares its columns, key and
' per-column row accessors. The outer data set builds or rebuilds that table and keeps a cached
' reference to it. InitVars re-points that reference after deserialization and after Clone. The
' table class creates thirty columns in InitClass and caches each one in a field; its own InitVars
' re-reads those fields by name when the columns came from elsewhere. The row class reads and
' writes each column through helper methods of its base class, passing the column's current value
' and its name. While EnforceConstraints is True, ADO.NET checks the five-part unique key, the
' non-null columns and the string lengths whenever rows are added or changed.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed data set that holds the single table "760_161". A deserialized instance rebuilds that
''' table from the schema stored with it, so changes to the columns must keep the typed table and
''' bridator schema in step.
''' </summary>
<System.Serializable(),  System.Diagnostics.DebuggerStepThrough()> Public Class ds760_161
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the table held in Tables, returned by the _760_161 property. It is
    ''' correct only if InitVars runs each time the Tables collection is rebuilt, as after
    ''' deserialization or Clone.
    ''' </summary>
    Private dt760_161 As _760_161DataTable

#Region "InitClass"
    ''' <summary>
    ''' Builds a fresh, empty data set. InitClass creates the table, its thirty columns and the
    ''' unique key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. If the stream carries a schema string, the table is rebuilt
    ''' from that schema; otherwise the built-in layout from InitClass is used. In both cases
    ''' GetSerializationData reads the rows last, so they land in tables that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when there is no "XmlSchema"
        ' entry at all, so Nothing here means an entry that is present but holds a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ' Reads only the schema into a scratch data set; no rows come from this string.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("760_161") Is Nothing Then
                ' The table is added under its typed class before Merge. Because the name already
                ' exists, Merge fills this table with the schema's columns instead of adding a
                ' plain DataTable.
                Tables.Add(New _760_161DataTable(ds.Tables("760_161")))
            End If
            ' The data set name and the constraint setting come from the stored schema, not from
            ' InitClass. A stream written with EnforceConstraints off is therefore read back with
            ' it off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False. MissingSchemaAction.Add adds any table or column that is
            ' in the schema but not here, so the resulting layout follows the stream rather than
            ' InitClass.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because only then do the column names exist for the table's
            ' InitVars to look up.
            InitVars()
        Else
            ' No schema in the stream, so the built-in layout is used.
            InitClass()
        End If
        ' Loads the serialized rows into the tables prepared above. Calling it before the table is
        ' set up would leave no typed table to receive them.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached table and bridator column fields to the table actually present. If the table is
    ''' missing, the field is left Nothing and nothing else happens.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Looks the table up by name. If a table with that name exists but is not the typed class,
        ' the cast throws InvalidCastException.
        dt760_161 = CType(Me.Tables("760_161"), _760_161DataTable)
        If Not dt760_161 Is Nothing Then
            dt760_161.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Builds the default layout. With EnforceConstraints set to True, the table's unique key and
    ''' non-null rules are checked on every Add and on every change to a key value.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_161"
        EnforceConstraints = True
        ' The field and the Tables entry are the same object, so the _760_161 property and
        ' Tables("760_161") agree from the start.
        dt760_161 = New _760_161DataTable()
        Tables.Add(dt760_161)
    End Sub
#End Region

    ''' <summary>
    ''' The table is created by this class itself, so designer-style serialization of the Tables
    ''' collection, and of Relations below, is switched off.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#Region "Get By Type"

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass or base type
    ''' does not match. GetType(_760_161DataTable) returns the typed table. GetType(DataTableBase)
    ''' returns Nothing unless some table is exactly that class. A match whose class does not derive
    ''' from DataTableBase makes the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable

        ' Tables can hold more than this one table after a merge from a schema with extra tables,
        ' so every entry is checked in order.
        For Each dt In Tables
            If System.Type.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Returns the cached field, which stays Nothing if InitVars found no table named "760_161".
    ''' </summary>
    Public ReadOnly Property _760_161() As _760_161DataTable
        Get
            Return dt760_161
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure into a new ds760_161 without any rows. InitVars then
    ''' points the clone's cached field and column fields at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsClone As ds760_161 = CType(MyBase.Clone, ds760_161)
        dsClone.InitVars()
        Return dsClone
    End Function

    ''' <summary>
    ''' Typed table for the section. The three Chiave columns, Sys_NumArc and Sys_Identity make up
    ''' bridator primary key, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_161DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, thirty in all. InitClass fills them on a new table, and InitVars
        ''' fills them from existing columns by name. Every ...Column property and every row
        ''' accessor goes through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_RT As DataColumn
        Private dcT61VediIstr As DataColumn
        Private dcT61DiCui As DataColumn
        Private dcT61 As DataColumn
        Private dcT62_RivPart As DataColumn
        Private dcT62DiCui As DataColumn
        Private dcT62 As DataColumn
        Private dcT63Minusv As DataColumn
        Private dcT63 As DataColumn
        Private dcCalc_T64 As DataColumn
        Private dcT64 As DataColumn
        Private dcT64_1 As DataColumn
        Private dcT64_2 As DataColumn
        Private dcT64_3 As DataColumn
        Private dcT64_4 As DataColumn
        Private dcT65 As DataColumn
        Private dcT66 As DataColumn
        Private dcT66Trust As DataColumn
        Private dcT67 As DataColumn
        Private dcT69 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "InitClass"
        ''' <summary>
        ''' Default constructor, used by ds760_161.InitClass: it creates the columns and key, then
        ''' sets five base-class properties. The same five values are repeated in the other
        ''' constructor, so a change to one must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_161")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used on deserialization. It takes only the name of the given table and does not call
        ''' InitClass, so the columns come from the later Merge and the fields from InitVars.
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
        ''' Must run after the columns exist. A name that is not found leaves bridator field Nothing, and
        ''' every accessor that uses that field then fails.
        ''' </summary>
        Friend Overloads Sub InitVars()
            ' DataColumnCollection matches names without regard to case and returns Nothing rather
            ' than throwing when a name is absent.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_RT = Me.Columns("Calc_RT")
            dcT61VediIstr = Me.Columns("T61VediIstr")
            dcT61DiCui = Me.Columns("T61DiCui")
            dcT61 = Me.Columns("T61")
            dcT62_RivPart = Me.Columns("T62_RivPart")
            dcT62DiCui = Me.Columns("T62DiCui")
            dcT62 = Me.Columns("T62")
            dcT63Minusv = Me.Columns("T63Minusv")
            dcT63 = Me.Columns("T63")
            dcCalc_T64 = Me.Columns("Calc_T64")
            dcT64 = Me.Columns("T64")
            dcT64_1 = Me.Columns("T64_1")
            dcT64_2 = Me.Columns("T64_2")
            dcT64_3 = Me.Columns("T64_3")
            dcT64_4 = Me.Columns("T64_4")
            dcT65 = Me.Columns("T65")
            dcT66 = Me.Columns("T66")
            dcT66Trust = Me.Columns("T66Trust")
            dcT67 = Me.Columns("T67")
            dcT69 = Me.Columns("T69")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of the Add calls sets the column ordinals. String columns get a MaxLength, so
        ''' assigning a longer value throws ArgumentException. For example, a seven-character string
        ''' assigned to DatVar, whose limit is 6, is rejected.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The three Chiave columns carry an extended property "PK" set to True. Sys_NumArc and
            ' Sys_Identity are part of the unique key but carry no such mark.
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
            ' Calc_RT and T61VediIstr are Int16 columns whose row setters accept only a short list
            ' of values. Calc_T64 below is also Int16, but its setter has no such list.
            dcCalc_RT = New DataColumn("Calc_RT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_RT)
            dcT61VediIstr = New DataColumn("T61VediIstr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT61VediIstr)
            ' The Int64 columns from here to T69 keep the default AllowDBNull, so a row may leave
            ' any of them empty.
            dcT61DiCui = New DataColumn("T61DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT61DiCui)
            dcT61 = New DataColumn("T61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT61)
            dcT62_RivPart = New DataColumn("T62_RivPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcT62_RivPart.MaxLength = 1
            Me.Columns.Add(dcT62_RivPart)
            dcT62DiCui = New DataColumn("T62DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT62DiCui)
            dcT62 = New DataColumn("T62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT62)
            dcT63Minusv = New DataColumn("T63Minusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT63Minusv)
            dcT63 = New DataColumn("T63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT63)
            dcCalc_T64 = New DataColumn("Calc_T64", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_T64)
            dcT64 = New DataColumn("T64", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT64)
            dcT64_1 = New DataColumn("T64_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT64_1)
            dcT64_2 = New DataColumn("T64_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT64_2)
            dcT64_3 = New DataColumn("T64_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT64_3)
            dcT64_4 = New DataColumn("T64_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT64_4)
            dcT65 = New DataColumn("T65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT65)
            dcT66 = New DataColumn("T66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT66)
            dcT66Trust = New DataColumn("T66Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT66Trust)
            dcT67 = New DataColumn("T67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT67)
            dcT69 = New DataColumn("T69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT69)
            ' Sys_NumArc is limited to three characters and is the fourth part of the key.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' The table numbers Sys_Identity itself. With seed 1 and step 1, the first new row
            ' gets 1, the next gets 2, and so on. The number is taken when the row is created, so
            ' a row made with New_760_161Row and never added leaves a gap.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Has no default value and refuses nulls. While constraints are enforced, a caller
            ' must set Sys_NumDic before Add_760_161Row, or Rows.Add throws
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes these five columns the primary key in this order, which FindByKey
            ' relies on. ADO.NET then also makes every key column non-null. Example: two rows that
            ' share the three Chiave values and Sys_NumArc still differ, because Sys_Identity
            ' gives them 1 and 2. Only a repeat of all five values is rejected, with
            ' ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc760_161", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#End Region

#Region "Column Accesors"
        ''' <summary>
        ''' Each accessor returns its cached field, so it returns Nothing for any column that
        ''' InitVars could not find.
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
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property Calc_RTColumn() As DataColumn
            Get
                Return dcCalc_RT
            End Get
        End Property
        Public ReadOnly Property T61VediIstrColumn() As DataColumn
            Get
                Return dcT61VediIstr
            End Get
        End Property
        Public ReadOnly Property T61DiCuiColumn() As DataColumn
            Get
                Return dcT61DiCui
            End Get
        End Property
        Public ReadOnly Property T61Column() As DataColumn
            Get
                Return dcT61
            End Get
        End Property
        Public ReadOnly Property T62_RivPartColumn() As DataColumn
            Get
                Return dcT62_RivPart
            End Get
        End Property
        Public ReadOnly Property T62DiCuiColumn() As DataColumn
            Get
                Return dcT62DiCui
            End Get
        End Property
        Public ReadOnly Property T62Column() As DataColumn
            Get
                Return dcT62
            End Get
        End Property
        Public ReadOnly Property T63MinusvColumn() As DataColumn
            Get
                Return dcT63Minusv
            End Get
        End Property
        Public ReadOnly Property T63Column() As DataColumn
            Get
                Return dcT63
            End Get
        End Property
        Public ReadOnly Property Calc_T64Column() As DataColumn
            Get
                Return dcCalc_T64
            End Get
        End Property
        Public ReadOnly Property T64Column() As DataColumn
            Get
                Return dcT64
            End Get
        End Property
        Public ReadOnly Property T64_1Column() As DataColumn
            Get
                Return dcT64_1
            End Get
        End Property
        Public ReadOnly Property T64_2Column() As DataColumn
            Get
                Return dcT64_2
            End Get
        End Property
        Public ReadOnly Property T64_3Column() As DataColumn
            Get
                Return dcT64_3
            End Get
        End Property
        Public ReadOnly Property T64_4Column() As DataColumn
            Get
                Return dcT64_4
            End Get
        End Property
        Public ReadOnly Property T65Column() As DataColumn
            Get
                Return dcT65
            End Get
        End Property
        Public ReadOnly Property T66Column() As DataColumn
            Get
                Return dcT66
            End Get
        End Property
        Public ReadOnly Property T66TrustColumn() As DataColumn
            Get
                Return dcT66Trust
            End Get
        End Property
        Public ReadOnly Property T67Column() As DataColumn
            Get
                Return dcT67
            End Get
        End Property
        Public ReadOnly Property T69Column() As DataColumn
            Get
                Return dcT69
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
#End Region

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access by index. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_161Row
            Get
                Return CType(Rows(index), _760_161Row)
            End Get
        End Property

#Region "Clone, New, Remove, Add, GetEnumerator"
        ''' <summary>
        ''' As with the data set, the copied table needs bridator column fields bound again.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The copy has the columns and the key but none of the rows.
            Dim dtClone As _760_161DataTable = CType(MyBase.Clone, _760_161DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function


        ''' <summary>
        ''' The new row is detached. It is counted and searchable only after Add_760_161Row, and it
        ''' already holds bridator Sys_Identity value.
        ''' </summary>
        Public Function New_760_161Row() As _760_161Row
            Return CType(NewRow(), _760_161Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change in one step. The row leaves the table
        ''' without ever passing through a Deleted state that could be sent on as a delete.
        ''' </summary>
        Public Sub Remove_760_161Row(ByVal row As _760_161Row)
            Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Rows.Add attaches the row and checks it. A duplicate five-part key, a null key or
        ''' Sys_NumDic, or a row that already belongs to a table makes it throw, and the row then
        ''' stays detached.
        ''' </summary>
        Public Sub Add_760_161Row(ByVal row As _760_161Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items are typed as Object but are
        ''' _760_161Row instances, and deleted rows are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

        ''' <summary>
        ''' Makes NewRow, Merge and deserialization produce _760_161Row instances, which the casts
        ''' in Item, New_760_161Row and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_161Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which class to use when it builds arrays of rows, for example in Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_161Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set by the unique constraint, so the arguments go in
        ''' that order: the three Chiave values, then Sys_NumArc, then Sys_Identity. It returns
        ''' Nothing when no row matches. If the table has no primary key, for example after a
        ''' rebuild from a schema without one, Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_161Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_161Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for the table. Each property reads the stored value with Me(column) and passes it,
    ''' together with the column name, to a helper of DataRowBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_161Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The owning table, cached once in the constructor so that the accessors reach the column
        ''' fields without casting each time.
        ''' </summary>
        Private dt760_161 As _760_161DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through NewRowFromBuilder of _760_161DataTable, so Me.Table is
            ' always of that class here.
            dt760_161 = CType(Me.Table, _760_161DataTable)
        End Sub

#Region "Rows Accesors"

        ''' <summary>
        ''' The getter hands the raw stored value, which may be DBNull, to GetFieldString. The
        ''' setter passes the stored value, the new value and the column name to SetField. Reading
        ''' through Me(column) on a deleted row throws DeletedRowInaccessibleException, and this
        ''' holds for every property of the row.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.FLAGColumn), dt760_161.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.FLAGColumn), Value, dt760_161.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.DatVarColumn), dt760_161.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.DatVarColumn), Value, dt760_161.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.OraVarColumn), dt760_161.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.OraVarColumn), Value, dt760_161.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.FlagEditColumn), dt760_161.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.FlagEditColumn), Value, dt760_161.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.ChiavePadreDicColumn), dt760_161.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.ChiavePadreDicColumn), Value, dt760_161.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.ChiavePadreCustomColumn), dt760_161.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.ChiavePadreCustomColumn), Value, dt760_161.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.ChiaveCustomColumn), dt760_161.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.ChiaveCustomColumn), Value, dt760_161.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_RT() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_161.Calc_RTColumn), dt760_161.Calc_RTColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test: Value.ToString must occur inside "0|1". For
                ' example, 1 becomes "1", which is found, so it is stored. 2 becomes "2", which is
                ' not found, so a message box appears and the field keeps its old value, with no
                ' exception. -1 is rejected the same way.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_RT della tabella 760_161", Value.ToString))
                Else
                    Me.SetField(Me(dt760_161.Calc_RTColumn), Value, dt760_161.Calc_RTColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property T61VediIstr() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_161.T61VediIstrColumn), dt760_161.T61VediIstrColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same test against "0|1|2|3". A value of 3 is stored; 4 shows the message box and
                ' leaves the field unchanged.
                If Not ("0|1|2|3".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna T61VediIstr della tabella 760_161", Value.ToString))
                Else
                    Me.SetField(Me(dt760_161.T61VediIstrColumn), Value, dt760_161.T61VediIstrColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter without arguments passes False as the last argument of GetFieldlong, while
        ''' the read-only overload with bolNegative lets the caller choose it. Every Int64 column
        ''' uses this pair of properties.
        ''' </summary>
        Public Property T61DiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T61DiCuiColumn), dt760_161.T61DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T61DiCuiColumn), Value, dt760_161.T61DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: it only changes how the value is read. Writing goes through the property
        ''' without arguments.
        ''' </summary>
        Public ReadOnly Property T61DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T61DiCuiColumn), dt760_161.T61DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T61() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T61Column), dt760_161.T61Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T61Column), Value, dt760_161.T61Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T61(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T61Column), dt760_161.T61Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T62_RivPart() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.T62_RivPartColumn), dt760_161.T62_RivPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.T62_RivPartColumn), Value, dt760_161.T62_RivPartColumn.ColumnName)
            End Set
        End Property

        Public Property T62DiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T62DiCuiColumn), dt760_161.T62DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T62DiCuiColumn), Value, dt760_161.T62DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T62DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T62DiCuiColumn), dt760_161.T62DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T62() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T62Column), dt760_161.T62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T62Column), Value, dt760_161.T62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T62(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T62Column), dt760_161.T62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T63Minusv() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T63MinusvColumn), dt760_161.T63MinusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T63MinusvColumn), Value, dt760_161.T63MinusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T63Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T63MinusvColumn), dt760_161.T63MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T63() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T63Column), dt760_161.T63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T63Column), Value, dt760_161.T63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T63(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T63Column), dt760_161.T63Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_T64() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_161.Calc_T64Column), dt760_161.Calc_T64Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' There is no allowed-values test here, unlike Calc_RT, so any Int16 value reaches
                ' SetField.
                Me.SetField(Me(dt760_161.Calc_T64Column), Value, dt760_161.Calc_T64Column.ColumnName)
            End Set
        End Property

        Public Property T64() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64Column), dt760_161.T64Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T64Column), Value, dt760_161.T64Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T64(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64Column), dt760_161.T64Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T64_1() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_1Column), dt760_161.T64_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T64_1Column), Value, dt760_161.T64_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T64_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_1Column), dt760_161.T64_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T64_2() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_2Column), dt760_161.T64_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T64_2Column), Value, dt760_161.T64_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T64_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_2Column), dt760_161.T64_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T64_3() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_3Column), dt760_161.T64_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T64_3Column), Value, dt760_161.T64_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T64_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_3Column), dt760_161.T64_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T64_4() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_4Column), dt760_161.T64_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T64_4Column), Value, dt760_161.T64_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T64_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T64_4Column), dt760_161.T64_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T65() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T65Column), dt760_161.T65Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T65Column), Value, dt760_161.T65Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T65(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T65Column), dt760_161.T65Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T66() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T66Column), dt760_161.T66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T66Column), Value, dt760_161.T66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T66(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T66Column), dt760_161.T66Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T66Trust() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T66TrustColumn), dt760_161.T66TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T66TrustColumn), Value, dt760_161.T66TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T66Trust(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T66TrustColumn), dt760_161.T66TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T67() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T67Column), dt760_161.T67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T67Column), Value, dt760_161.T67Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T67(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T67Column), dt760_161.T67Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T69() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T69Column), dt760_161.T69Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_161.T69Column), Value, dt760_161.T69Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T69(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_161.T69Column), dt760_161.T69Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_161.Sys_NumArcColumn), dt760_161.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_161.Sys_NumArcColumn), Value, dt760_161.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by AutoIncrement when the row is created. Writing it by hand changes
        ''' part of the key, and once the row is in the table the new value is checked against the
        ''' unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_161.Sys_IdentityColumn), dt760_161.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_161.Sys_IdentityColumn), Value, dt760_161.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int32 like Sys_Identity but not numbered automatically, so its value comes only from
        ''' this setter or from loaded data.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_161.Sys_NumDicColumn), dt760_161.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_161.Sys_NumDicColumn), Value, dt760_161.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
