'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_113
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass for a new instance and by InitVars
    ''' otherwise; it is Nothing when a deserialized schema holds no table named "760_113".
    ''' </summary>
    Private dt760_113 As _760_113DataTable

    ''' <summary>
    ''' A new instance builds its schema from code through InitClass, so it starts with the one
    ''' typed table, all of its columns and the five-column key, and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When the stream carries an "XmlSchema" entry, the schema is read into
    ''' a scratch DataSet and the typed table is rebuilt from it. When the entry is absent, the
    ''' coded schema from InitClass is used instead. In both cases GetSerializationData then loads
    ''' the serialized contents into the tables that now exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            Dim reader As System.IO.StringReader = New System.IO.StringReader(strSchema)
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(reader))
            If (Not (ds.Tables("760_113")) Is Nothing) Then
                ' The DataTable-based constructor copies only the table name and adds no columns.
                ' The columns and constraints arrive through the Merge below, which is why
                ' InitVars has to run afterwards.
                Me.Tables.Add(New _760_113DataTable(ds.Tables("760_113")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch schema into this DataSet:
            ' columns go into the typed table added above, and any other tables are added as plain
            ' DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Without this call the cached table field and its column fields stay Nothing, because
            ' the deserialization constructor never runs InitClass.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name after the Tables collection was filled from outside
    ''' InitClass, as in deserialization or Clone. A missing table leaves the field Nothing, and the
    ''' column rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_113 = CType(Me.Tables("760_113"), _760_113DataTable)
        If Not dt760_113 Is Nothing Then
            dt760_113.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed schema. Because EnforceConstraints is True, the table's unique key is
    ''' checked on every row add and every key change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_113"
        Me.EnforceConstraints = True
        dt760_113 = New _760_113DataTable()
        Me.Tables.Add(dt760_113)
    End Sub

    ''' <summary>
    ''' Returning False tells the ShouldSerialize pattern not to persist the Tables collection as a
    ''' property, because the typed schema is rebuilt in code by InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as for Tables: there are no relations to persist, and the answer is fixed at
    ''' False.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear scan over Tables that returns the first table whose runtime type equals objtype
    ''' exactly, so a base or derived type does not match. For example, GetType(_760_113DataTable)
    ''' returns the typed table. A type that no table has returns Nothing. A match whose type does
    ''' not derive from DataTableBase fails in the CType cast.
    ''' </summary>
    Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field directly, with no lookup, so it reflects the last InitClass or
    ''' InitVars call and can be Nothing after deserialization.
    ''' </summary>
    Public ReadOnly Property _760_113() As _760_113DataTable
        Get
            Return Me.dt760_113
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone copies structure only, never rows, so the clone starts empty.
        Dim cln As ds760_113 = CType(MyBase.Clone, ds760_113)
        ' The cloned dataset holds bridator own table instances, so the cached field is rebound to the
        ' clone's table rather than left pointing at the source's table.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with fifteen columns and a unique key over five of them. Rows are created as
    ''' _760_113Row through NewRowFromBuilder. IEnumerable lets For Each walk the rows directly,
    ''' with each item typed as Object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
     Public Class _760_113DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by every row accessor. Each one is Nothing until InitClass
        ''' or InitVars assigns it.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcTipoTrasp As System.Data.DataColumn
        Private dcData As System.Data.DataColumn
        Private dcImporto As System.Data.DataColumn
        Private dcCodFisPF As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Used when the table is built from code: InitClass first creates the columns, then the
        ''' base-class settings are assigned, with the same values the other constructor uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_113")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Builds an empty shell named after the given table; its columns are not copied. The
        ''' caller must bring in the columns, for example by Merge, and then call InitVars before
        ''' any row accessor is used.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. DataColumnCollection returns Nothing for an unknown name,
        ''' so a schema that lacks a column leaves its field Nothing, and the matching row property
        ''' then fails when it is read or set.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodFis = Me.Columns("CodFis")
            dcTipoTrasp = Me.Columns("TipoTrasp")
            dcData = Me.Columns("Data")
            dcImporto = Me.Columns("Importo")
            dcCodFisPF = Me.Columns("CodFisPF")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' String columns get a MaxLength, and DataTable rejects a longer value with an
        ''' ArgumentException when it is assigned. For example, a 12-character value put into
        ''' CodFis, whose limit is 11, fails.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties, and DataTable itself ignores
            ' it. The real key is the constraint added at the end, which also includes Sys_NumArc
            ' and Sys_Identity, neither of which carries this marker.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            ' TipoTrasp has no MaxLength because it is numeric; its accepted values are checked
            ' only in the row's property setter.
            dcTipoTrasp = New System.Data.DataColumn("TipoTrasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoTrasp)
            dcData = New System.Data.DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcData.MaxLength = 8
            MyBase.Columns.Add(dcData)
            dcImporto = New System.Data.DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            dcCodFisPF = New System.Data.DataColumn("CodFisPF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisPF.MaxLength = 16
            MyBase.Columns.Add(dcCodFisPF)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The auto-increment gives rows created by NewRow the values 1, 2, 3 and so on within
            ' this table instance. The value is assigned when the row is created, before it is
            ' added.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic does not allow nulls and has no default or auto-increment, so a caller
            ' must set it before Add_760_113Row. Otherwise adding the row throws a
            ' NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The last argument makes this constraint the table's primary key. FindByKey depends
            ' on it, and bridator argument order must match this column order. A duplicate key
            ' combination fails on Rows.Add while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_113", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property TipoTraspColumn() As System.Data.DataColumn
            Get
                Return dcTipoTrasp
            End Get
        End Property

        Public ReadOnly Property DataColumn() As System.Data.DataColumn
            Get
                Return dcData
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As System.Data.DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property CodFisPFColumn() As System.Data.DataColumn
            Get
                Return dcCodFisPF
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, counting every row in the collection, including those marked
        ''' Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count - 1 throws, as
        ''' Rows(index) does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_113Row
            Get
                Return CType(Me.Rows(index), _760_113Row)
            End Get
        End Property

        ''' <summary>
        ''' After the base clone copies the columns, InitVars points the new table's cached fields
        ''' at its own columns, so accessors on the clone do not read the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_113DataTable = CType(MyBase.Clone, _760_113DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached typed row through NewRowFromBuilder. The row is not in the table
        ''' until Add_760_113Row is called with it.
        ''' </summary>
        Public Function New_760_113Row() As _760_113Row
            Return CType(Me.NewRow, _760_113Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so the removal does
        ''' not show up in GetChanges.
        ''' </summary>
        Public Sub Remove_760_113Row(ByVal row As _760_113Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The add checks the unique key and the non-null columns. A second row with the same five
        ''' key values throws a ConstraintException.
        ''' </summary>
        Public Sub Add_760_113Row(ByVal row As _760_113Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the plain row enumerator. Each item is the typed row created by
        ''' NewRowFromBuilder, so it can be cast to _760_113Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, which is why each row in this table is a
        ''' _760_113Row and the cast in the row constructor holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_113Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds row arrays, such as from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_113Row)
        End Function
        ''' <summary>
        ''' Rows.Find matches the primary key set by the unique constraint, with the values given in
        ''' that column order. For example, FindByKey("A", "B", "C", "D", 5) returns the row holding
        ''' exactly those five values, or Nothing when none does.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String _
         , ByVal ChiavePadreCustom As String _
         , ByVal ChiaveCustom As String _
         , ByVal Sys_NumArc As String _
         , ByVal Sys_Identity As Integer) As _760_113Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic _
               , ChiavePadreCustom _
               , ChiaveCustom _
               , Sys_NumArc _
               , Sys_Identity}), _760_113Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row whose properties route every read and write through the base-class GetField and
    ''' SetField helpers. Each call passes the current value and the column name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
     Public Class _760_113Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_113 As _760_113DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table reference is cached once, and every property reads bridator columns through it.
            ' The cast holds because rows are built only by NewRowFromBuilder.
            Me.dt760_113 = CType(Me.Table, _760_113DataTable)
        End Sub

        ''' <summary>
        ''' The same pattern holds for every property below: the getter hands the raw Item value and
        ''' the column name to the matching typed GetField helper, and the setter hands the old
        ''' value, the new value and the name to SetField.
        ''' </summary>
        Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.FLAGColumn), Me.dt760_113.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.FLAGColumn), Value, Me.dt760_113.FLAGColumn.ColumnName)
            End Set
        End Property

        Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.DatVarColumn), Me.dt760_113.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.DatVarColumn), Value, Me.dt760_113.DatVarColumn.ColumnName)
            End Set
        End Property

        Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.OraVarColumn), Me.dt760_113.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.OraVarColumn), Value, Me.dt760_113.OraVarColumn.ColumnName)
            End Set
        End Property

        Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.FlagEditColumn), Me.dt760_113.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.FlagEditColumn), Value, Me.dt760_113.FlagEditColumn.ColumnName)
            End Set
        End Property

        Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.ChiavePadreDicColumn), Me.dt760_113.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.ChiavePadreDicColumn), Value, Me.dt760_113.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.ChiavePadreCustomColumn), Me.dt760_113.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.ChiavePadreCustomColumn), Value, Me.dt760_113.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.ChiaveCustomColumn), Me.dt760_113.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.ChiaveCustomColumn), Value, Me.dt760_113.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Property CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.CodFisColumn), Me.dt760_113.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.CodFisColumn), Value, Me.dt760_113.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the setter checks values; the getter returns whatever value is stored, including
        ''' one loaded from data.
        ''' </summary>
        Property TipoTrasp() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_113.TipoTraspColumn), Me.dt760_113.TipoTraspColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value.ToString is searched for as a substring of "0|1|2". Because an Int16 never
                ' prints a pipe, only 0, 1 and 2 pass. For example, 3 or 12 is not found, so the
                ' message box is shown and the stored value stays unchanged.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoTrasp della tabella 760_113", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt760_113.TipoTraspColumn), Value, Me.dt760_113.TipoTraspColumn.ColumnName)
                End If
            End Set
        End Property

        Property Data() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.DataColumn), Me.dt760_113.DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.DataColumn), Value, Me.dt760_113.DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldlong; the
        ''' overload below lets the caller choose that flag.
        ''' </summary>
        Property Importo() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_113.ImportoColumn), Me.dt760_113.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_113.ImportoColumn), Value, Me.dt760_113.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant that differs from Importo only in passing bolNegative through to
        ''' GetFieldlong.
        ''' </summary>
        ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_113.ImportoColumn), Me.dt760_113.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property CodFisPF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.CodFisPFColumn), Me.dt760_113.CodFisPFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.CodFisPFColumn), Value, Me.dt760_113.CodFisPFColumn.ColumnName)
            End Set
        End Property

        Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_113.Sys_NumArcColumn), Me.dt760_113.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_113.Sys_NumArcColumn), Value, Me.dt760_113.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_113.Sys_IdentityColumn), Me.dt760_113.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_113.Sys_IdentityColumn), Value, Me.dt760_113.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic rejects null at the column level, so it must hold a value before the row is
        ''' added.
        ''' </summary>
        Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_113.Sys_NumDicColumn), Me.dt760_113.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_113.Sys_NumDicColumn), Value, Me.dt760_113.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
