' Defines a typed ADO.NET data set holding one table, "760_302", with fixed string, decimal and
' integer columns and a five-column primary key. The outer class builds the table from code in the
' public constructor, or rebuilds it from a stored XML schema when deserialized, and keeps a field
' pointing at it. The nested table class caches one DataColumn field per column, and the nested
' row class reads and writes values through those fields. Whenever the table or data set is
' rebuilt or cloned, InitVars must run after the columns exist, so the cached fields point at the
' current columns rather than Nothing or another instance's columns. The table creates its rows
' through NewRowFromBuilder, so every row it hands out is of the typed row class.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable is needed for
''' the SerializationInfo constructor below to be used.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_302
    Inherits DataSetBase

#Region "Istanza delle tabelle"
    ''' <summary>
    ''' Cached reference to the only table. It is set by InitClass or InitVars, and stays Nothing if
    ''' a deserialized schema held no table named "760_302".
    ''' </summary>
    Private dt760_302 As _760_302DataTable
#End Region

    ''' <summary>
    ''' Builds the table, columns and key from code; no schema or data is read here.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

#Region "New e InitClass"
    ' Costruttore protetto
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws SerializationException when the stream has no "XmlSchema" entry, so
        ' Nothing here only means the entry was stored as Nothing.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (schema Is Nothing) Then
            Dim tempds As New DataSet()
            ' ReadXmlSchema loads tables, columns and constraints only; no rows come from this
            ' string.
            tempds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(schema)))
            'Tables
            If Not (tempds.Tables("760_302") Is Nothing) Then
                ' The typed table is added with no columns, because its copy constructor takes
                ' only the name. It must be added before Merge, so that Merge finds a table of
                ' this name and fills this typed instance. Otherwise Merge would add a plain
                ' DataTable, and the cast in InitVars would throw.
                Tables.Add(New _760_302DataTable(tempds.Tables("760_302")))
            End If
            ' Name and constraint enforcement come from the stored schema, replacing the defaults
            ' that InitClass would set.
            Me.DataSetName = tempds.DataSetName
            Me.EnforceConstraints = tempds.EnforceConstraints
            ' MissingSchemaAction.Add copies the stored schema's columns into the table of the
            ' same name, and preserveChanges False lets incoming values win. tempds holds only
            ' schema, so this step brings structure, not rows.
            Me.Merge(tempds, False, System.Data.MissingSchemaAction.Add)
            'Tables
            Me.InitVars()
        Else
            ' With no stored schema, the table and bridator columns are built fresh, as in the public
            ' constructor.
            Me.InitClass()
        End If
        ' Row data is read last in both branches, after the table and its column fields are in
        ' place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name, and through it the table's column fields. It is
    ''' needed after any step that replaces the table or its columns, such as deserialization or
    ''' Clone. A missing table leaves the field Nothing. A table of that name that is not the typed
    ''' class makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_302 = CType(Me.Tables("760_302"), _760_302DataTable)
        If Not (dt760_302 Is Nothing) Then
            dt760_302.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Runs from the public constructor and from deserialization without a schema. On a data set
    ''' that already held "760_302", Tables.Add would throw DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_302"
        ' With EnforceConstraints True, the primary key and the non-null columns are checked as
        ' rows are added or changed.
        EnforceConstraints = True
        dt760_302 = New _760_302DataTable
        Me.Tables.Add(dt760_302)
    End Sub
#End Region

#Region "Serializzazione"
    ''' <summary>
    ''' Returning False reports the Tables collection as not to be persisted; the table is rebuilt
    ''' instead by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this data set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type is exactly objtype; a
    ''' base type does not match. So GetType(DataTableBase) gives Nothing, while
    ''' GetType(_760_302DataTable) gives the one table. The result is also Nothing when objtype is
    ''' Nothing or nothing matches. If objtype names a matching table type not derived from
    ''' DataTableBase, the CType throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each objTb As DataTable In Me.Tables
            If Object.Equals(objTb.GetType, objtype) Then
                Return CType(objTb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region


#Region "Dichiarazioni per oggetto DataTable con Namespace"
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. It is Nothing until InitClass or InitVars has
    ''' run, and after a schema without this table.
    ''' </summary>
    Public ReadOnly Property _760_302() As _760_302DataTable
        Get
            Return dt760_302
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies structure but no rows. InitVars then points the copy's field at the
    ''' copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim copy As ds760_302 = CType(MyBase.Clone(), ds760_302)
        copy.InitVars()
        Return copy
    End Function

#End Region

#Region "Classe dt760_302"
    ''' <summary>
    ''' Typed table whose columns, key constraint and save settings are fixed in InitClass and the
    ''' constructors. IEnumerable lets For Each run over bridator rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_302DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Dichiarazioni"
        ''' <summary>
        ''' Column references used by the typed accessors. They are filled by InitClass for a new
        ''' table, or by InitVars when the columns come from a schema, and are Nothing until then.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcRipContab As DataColumn
        Private dcTotaleErog As DataColumn
        Private dcErogLibLettA As DataColumn
        Private dcErogLibLettB As DataColumn
        Private dcErogLibLettD As DataColumn
        Private dcErogLibLettG As DataColumn
        Private dcErogLibLettH As DataColumn
        Private dcErogLibLettO As DataColumn
        Private dcErogLibLettDed As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcErogLibLettO_ter As DataColumn
        Private dcErogLib17bis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region


        ''' <summary>
        ''' Builds the columns and key first, then sets the base-class settings. These settings are
        ''' repeated unchanged in the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_302")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the passed table's name is used and no columns are created. Columns must be added
        ''' afterwards, as the data set's Merge does, and InitVars called before any accessor is
        ''' used.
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
        ''' Columns are looked up by name. A column missing from a deserialized schema leaves bridator
        ''' field Nothing, and the row accessors for it then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcRipContab = MyBase.Columns("RipContab")
            dcTotaleErog = MyBase.Columns("TotaleErog")
            dcErogLibLettA = MyBase.Columns("ErogLibLettA")
            dcErogLibLettB = MyBase.Columns("ErogLibLettB")
            dcErogLibLettD = MyBase.Columns("ErogLibLettD")
            dcErogLibLettG = MyBase.Columns("ErogLibLettG")
            dcErogLibLettH = MyBase.Columns("ErogLibLettH")
            dcErogLibLettO = MyBase.Columns("ErogLibLettO")
            dcErogLibLettDed = MyBase.Columns("ErogLibLettDed")
            dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            dcErogLibLettO_ter = MyBase.Columns("ErogLibLettO_ter")
            dcErogLib17bis = MyBase.Columns("ErogLib17bis")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, so the column ordinals follow this sequence.
        ''' InitVars finds the same columns by name, so renaming one here needs the same change
        ''' there.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the column reject longer strings with ArgumentException; a
            ' two-character FLAG, for example, is refused. Every string column below has its own
            ' limit in the same way.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom only; Sys_NumArc and Sys_Identity join the primary key below without
            ' it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcRipContab = New DataColumn("RipContab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRipContab.MaxLength = 1
            Columns.Add(dcRipContab)
            ' Decimal columns get no MaxLength and accept DBNull.
            dcTotaleErog = New DataColumn("TotaleErog", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleErog)
            dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettA)
            dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettB)
            dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettD)
            dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettG)
            dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettH)
            dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettO)
            dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettDed)
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            Columns.Add(dcForzaQuadro)
            dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLibLettO_ter)
            dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLib17bis)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Refuses DBNull and auto-increments with seed 1 and step 1, so rows created by this
            ' table get 1, 2, 3 and so on without the caller setting a value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Also refuses DBNull, but has no auto-increment or default. A row added without a
            ' value here fails with NoNullAllowedException while constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The last argument True makes this constraint the table's primary key, so bridator five
            ' columns become non-nullable and unique together and Rows.Find works. Column order
            ' here is the order FindByKey must pass values in. Because Sys_Identity
            ' auto-increments, new rows differ in key even when the other four values repeat.
            Constraints.Add(New UniqueConstraint("Uqc760_302", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#Region "Proprieta"
        ''' <summary>
        ''' Each ...Column property returns its cached field as is, so it is Nothing before
        ''' InitClass or InitVars. The row accessors reach every column through these properties.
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

        Public ReadOnly Property RipContabColumn() As DataColumn
            Get
                Return dcRipContab
            End Get
        End Property

        Public ReadOnly Property TotaleErogColumn() As DataColumn
            Get
                Return dcTotaleErog
            End Get
        End Property

        Public ReadOnly Property ErogLibLettAColumn() As DataColumn
            Get
                Return dcErogLibLettA
            End Get
        End Property

        Public ReadOnly Property ErogLibLettBColumn() As DataColumn
            Get
                Return dcErogLibLettB
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDColumn() As DataColumn
            Get
                Return dcErogLibLettD
            End Get
        End Property

        Public ReadOnly Property ErogLibLettGColumn() As DataColumn
            Get
                Return dcErogLibLettG
            End Get
        End Property

        Public ReadOnly Property ErogLibLettHColumn() As DataColumn
            Get
                Return dcErogLibLettH
            End Get
        End Property

        Public ReadOnly Property ErogLibLettOColumn() As DataColumn
            Get
                Return dcErogLibLettO
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
            Get
                Return dcErogLibLettDed
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
            Get
                Return dcErogLibLettO_ter
            End Get
        End Property

        Public ReadOnly Property ErogLib17bisColumn() As DataColumn
            Get
                Return dcErogLib17bis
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
        ''' Counts every row in Rows, including rows marked Deleted that are not yet accepted, so it
        ''' can exceed the number of readable rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_302Row
            Get
                ' The index runs from 0 to Count - 1; outside that range Rows throws
                ' IndexOutOfRangeException. A row marked Deleted is still returned, but reading
                ' bridator fields throws.
                Return CType(Me.Rows(index), _760_302Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints into a new instance without rows. InitVars
        ''' then rebinds that instance's fields by name to its own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As System.Data.DataTable
            Dim copy As _760_302DataTable = CType(MyBase.Clone(), _760_302DataTable)
            copy.InitVars()
            Return copy
        End Function

#End Region

#Region "Costruttori riga tabella padre"
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so this cast succeeds. The row stays detached
        ''' until it is passed to Add_760_302Row.
        ''' </summary>
        Public Function New_760_302Row() As _760_302Row
            Return CType(Me.NewRow(), _760_302Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once, so unlike a row's Delete, no Deleted row is kept for
        ''' change tracking. A row not in this table makes Remove throw.
        ''' </summary>
        Public Sub Remove_760_302Row(ByVal row As _760_302Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the five-column primary key and the non-null columns; a second row with
        ''' the same five values throws ConstraintException. The row must be detached and created by
        ''' this table.
        ''' </summary>
        Public Sub Add_760_302Row(ByVal row As _760_302Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each sees every row including Deleted ones. Rows arrive
        ''' as DataRow objects, which a typed loop variable casts to _760_302Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for each new row, which is why every row of this table is a
        ''' _760_302Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            Return New _760_302Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the row type to use when it builds arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_302Row)
        End Function

        ''' <summary>
        ''' Values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey("K1", "C1", "C2", "001",
        ''' 3) returns the row holding those five values, or Nothing if none does. Rows.Find throws
        ''' MissingPrimaryKeyException if the table has no primary key, as after a schema without
        ''' one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_302Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_302Row)
        End Function

#End Region

    End Class

#End Region

#Region "Classe r760_302"
    ''' <summary>
    ''' Typed row whose properties go through the owning table's column properties. Reading and
    ''' conversion are left to the GetField and SetField helpers of DataRowBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_302Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once at construction. Every accessor uses its column properties, so
        ''' the table's column fields must be set or the accessors fail on a Nothing column.
        ''' </summary>
        Private dt760_302 As _760_302DataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder; the builder has already tied the row to its table, so
        ''' Me.Table is the creating table here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            Me.dt760_302 = CType(Me.Table, _760_302DataTable)
        End Sub

#Region "Proprieta"
        ''' <summary>
        ''' Getters pass the helper the column's current value and its name. Setting a string longer
        ''' than the column's MaxLength, here 1, is rejected by the column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.FLAGColumn), Me.dt760_302.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.FLAGColumn), Value, Me.dt760_302.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.DatVarColumn), Me.dt760_302.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.DatVarColumn), Value, Me.dt760_302.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.OraVarColumn), Me.dt760_302.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.OraVarColumn), Value, Me.dt760_302.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.FlagEditColumn), Me.dt760_302.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.FlagEditColumn), Value, Me.dt760_302.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. On a row already in the table, a change that duplicates another
        ''' row's five key values is refused by the unique constraint.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.ChiavePadreDicColumn), Me.dt760_302.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.ChiavePadreDicColumn), Value, Me.dt760_302.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.ChiavePadreCustomColumn), Me.dt760_302.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.ChiavePadreCustomColumn), Value, Me.dt760_302.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.ChiaveCustomColumn), Me.dt760_302.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.ChiaveCustomColumn), Value, Me.dt760_302.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property RipContab() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.RipContabColumn), Me.dt760_302.RipContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.RipContabColumn), Value, Me.dt760_302.RipContabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter passes False as the third argument of GetFieldDec; the overload
        ''' below passes the caller's bolNegative and has no setter. The same pairing repeats for
        ''' every decimal column.
        ''' </summary>
        Public Property TotaleErog() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.TotaleErogColumn), Me.dt760_302.TotaleErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.TotaleErogColumn), Value, Me.dt760_302.TotaleErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.TotaleErogColumn), Me.dt760_302.TotaleErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettA() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettAColumn), Me.dt760_302.ErogLibLettAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettAColumn), Value, Me.dt760_302.ErogLibLettAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettAColumn), Me.dt760_302.ErogLibLettAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettB() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettBColumn), Me.dt760_302.ErogLibLettBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettBColumn), Value, Me.dt760_302.ErogLibLettBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettBColumn), Me.dt760_302.ErogLibLettBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettD() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettDColumn), Me.dt760_302.ErogLibLettDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettDColumn), Value, Me.dt760_302.ErogLibLettDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettDColumn), Me.dt760_302.ErogLibLettDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettG() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettGColumn), Me.dt760_302.ErogLibLettGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettGColumn), Value, Me.dt760_302.ErogLibLettGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettGColumn), Me.dt760_302.ErogLibLettGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettH() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettHColumn), Me.dt760_302.ErogLibLettHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettHColumn), Value, Me.dt760_302.ErogLibLettHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettHColumn), Me.dt760_302.ErogLibLettHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettOColumn), Me.dt760_302.ErogLibLettOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettOColumn), Value, Me.dt760_302.ErogLibLettOColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettOColumn), Me.dt760_302.ErogLibLettOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettDed() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettDedColumn), Me.dt760_302.ErogLibLettDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettDedColumn), Value, Me.dt760_302.ErogLibLettDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettDedColumn), Me.dt760_302.ErogLibLettDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor like FLAG, limited to one character by its column.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.ForzaQuadroColumn), Me.dt760_302.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.ForzaQuadroColumn), Value, Me.dt760_302.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property ErogLibLettO_ter() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettO_terColumn), Me.dt760_302.ErogLibLettO_terColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLibLettO_terColumn), Value, Me.dt760_302.ErogLibLettO_terColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLibLettO_terColumn), Me.dt760_302.ErogLibLettO_terColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib17bis() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLib17bisColumn), Me.dt760_302.ErogLib17bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_302.ErogLib17bisColumn), Value, Me.dt760_302.ErogLib17bisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_302.ErogLib17bisColumn), Me.dt760_302.ErogLib17bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Also a key column, limited to 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt760_302.Sys_NumArcColumn), Me.dt760_302.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_302.Sys_NumArcColumn), Value, Me.dt760_302.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the auto-increment when the row is created. An assigned value
        ''' replaces it, and the row must still be unique over all five key columns.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_302.Sys_IdentityColumn), Me.dt760_302.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_302.Sys_IdentityColumn), Value, Me.dt760_302.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, since its column refuses DBNull and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_302.Sys_NumDicColumn), Me.dt760_302.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_302.Sys_NumDicColumn), Value, Me.dt760_302.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
