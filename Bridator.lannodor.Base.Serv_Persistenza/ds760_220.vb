' A typed ADO.NET dataset holding one table, "760_220", with 18 columns, a five-column primary key
' and a typed row class whose properties read and write each column. A new instance builds the
' table in InitClass. A deserialized instance rebuilds it from the serialized "XmlSchema" text and
' then calls InitVars, which binds the cached table field and the table's cached column fields.
' Rows are always created through the table's NewRowFromBuilder as _760_220Row, and each row
' reaches its cells through the table's column properties. Those fields must therefore be bound
' before any row property is used, which is why both Clone overrides rebind them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

''' <summary>
''' Serializable, together with the protected (info, context) constructor, lets the dataset be
''' rebuilt by runtime serialization; DebuggerStepThrough makes the debugger step over all of its
''' members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_220
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' The table's own InitClass creates the columns and sets the column fields as it goes, so this
    ''' path needs no InitVars call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: when an "XmlSchema" string is present, the table shape comes from that
    ''' schema; otherwise the fixed shape from InitClass is used. In both cases the row data is read
    ''' last, once the tables exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws when no "XmlSchema" entry exists, so the Else branch runs only when the
        ' entry is present but holds Nothing.
        Dim Schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (Schema Is Nothing) Then
            ' A scratch DataSet parses the schema text, so its name, constraint setting and table
            ' can be copied onto this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(Schema)))
            ' Only a table named exactly "760_220" is wrapped in the typed class here; any other
            ' table in the schema is added by the merge below as a plain DataTable.
            If (Not (ds.Tables("760_220")) Is Nothing) Then
                Tables.Add(New _760_220DataTable(ds.Tables("760_220")))
            End If
            ' The name and the EnforceConstraints flag are taken from the schema, not from the
            ' "ds760_220" and True that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The table added above has a name but no columns. The merge adds bridator columns and
            ' constraints from the schema, so InitVars must run after this, or the cached column
            ' fields would all be Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' GetSerializationData reads the serialized rows into the tables now present, so it must
        ' come after the schema branch has built them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and then has it rebind its own column fields. It is called after
    ''' a merge or a clone, when the fields would otherwise be Nothing or point at another
    ''' instance's objects.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_220 = CType(Me.Tables("760_220"), _760_220DataTable)
        ' The table is Nothing when the schema held no "760_220" table; the _760_220 property then
        ' also returns Nothing.
        If (Not (Me.dt760_220) Is Nothing) Then
            Me.dt760_220.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the shape used by the parameterless constructor and by deserialization without a
    ''' schema. dt760_220 is stored before the table is added, so the _760_220 property works at
    ''' once.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_220"
        Me.EnforceConstraints = True
        Me.dt760_220 = New _760_220DataTable()
        Tables.Add(Me.dt760_220)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property persistence; the constructors
    ''' rebuild the table set themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left out of property persistence, including any that the merge during
    ''' deserialization may have brought in.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
    ''' does not match. For example, GetType(_760_220DataTable) yields the typed table, while
    ''' GetType(DataTableBase) yields Nothing because no table's runtime type is DataTableBase
    ''' itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtable As System.Data.DataTable
        For Each objtable In Me.Tables
            If System.Object.Equals(objtable.GetType(), objtype) Then
                Return objtable
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached typed table. It is set by InitClass or InitVars and returned unchanged by the
    ''' _760_220 property.
    ''' </summary>
    Private dt760_220 As _760_220DataTable

    Public ReadOnly Property _760_220() As _760_220DataTable
        Get
            Return Me.dt760_220
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the structure but not this class's private field, so InitVars binds
    ''' dt760_220 and its column fields to the copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_220 = CType(MyBase.Clone, ds760_220)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_220DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Builds the full column set and key through InitClass; the dataset's InitClass uses this
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_220")
            InitClass()
            ' Both constructors set the same five base-class values, so a change made in one must
            ' be mirrored in the other.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. Columns and constraints arrive later through the
        ''' dataset's merge, after which InitVars binds the fields.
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
        ''' Looks each column up by name, so the names must match those in InitClass exactly. A
        ''' column absent from the table leaves its field Nothing, and any row property that uses it
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcReddPerd = MyBase.Columns("ReddPerd")
            dcReddMin = MyBase.Columns("ReddMin")
            dcPerdIll = MyBase.Columns("PerdIll")
            dcOpStraord = MyBase.Columns("OpStraord")
            dcCalcIres = MyBase.Columns("CalcIres")
            dcReddMinRid = MyBase.Columns("ReddMinRid")
            dcReddRid = MyBase.Columns("ReddRid")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' keys(4) declares five slots, indexes 0 to 4, one for each key column assigned below.
            Dim keys(4) As DataColumn
            ' Each string column gets a MaxLength, and the DataTable rejects a longer value on
            ' assignment; for example, a 12-character CodFis breaks its limit of 11.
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
            ' The "PK" extended property marks the three Chiave columns. Sys_NumArc and
            ' Sys_Identity join the key constraint below without this mark.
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
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)
            ' The Int64, Int16 and Int32 columns carry no MaxLength; their ranges come from the
            ' column type alone.
            dcReddPerd = New DataColumn("ReddPerd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddPerd)
            dcReddMin = New DataColumn("ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddMin)
            dcPerdIll = New DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerdIll.MaxLength = 1
            MyBase.Columns.Add(dcPerdIll)
            dcOpStraord = New DataColumn("OpStraord", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOpStraord)
            dcCalcIres = New DataColumn("CalcIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcIres)
            dcReddMinRid = New DataColumn("ReddMinRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddMinRid)
            dcReddRid = New DataColumn("ReddRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddRid)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' The table fills Sys_Identity itself: the first new row gets 1 and the next gets 2.
            ' Rows that share the other four key values therefore still differ in the key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so it must be set on a new row before
            ' the row is added, or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            keys(0) = dcChiavePadreDic
            keys(1) = dcChiavePadreCustom
            keys(2) = dcChiaveCustom
            keys(3) = dcSys_NumArc
            keys(4) = dcSys_Identity
            ' The True argument makes this constraint the table's primary key, which FindByKey
            ' relies on. A second row with the same five key values is rejected when it is added
            ' or changed.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_220", keys, True))
        End Sub


        ''' <summary>
        ''' The column fields are filled by InitClass or InitVars and exposed through the read-only
        ''' Column properties, which every row accessor goes through.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcCodFis As DataColumn

        Private dcReddPerd As DataColumn

        Private dcReddMin As DataColumn

        Private dcPerdIll As DataColumn

        Private dcOpStraord As DataColumn

        Private dcCalcIres As DataColumn

        Private dcReddMinRid As DataColumn

        Private dcReddRid As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' These properties return the cached fields as they stand, so they return Nothing until
        ''' InitClass or InitVars has run.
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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ReddPerdColumn() As DataColumn
            Get
                Return Me.dcReddPerd
            End Get
        End Property

        Public ReadOnly Property ReddMinColumn() As DataColumn
            Get
                Return Me.dcReddMin
            End Get
        End Property

        Public ReadOnly Property PerdIllColumn() As DataColumn
            Get
                Return Me.dcPerdIll
            End Get
        End Property

        Public ReadOnly Property OpStraordColumn() As DataColumn
            Get
                Return Me.dcOpStraord
            End Get
        End Property

        Public ReadOnly Property CalcIresColumn() As DataColumn
            Get
                Return Me.dcCalcIres
            End Get
        End Property

        Public ReadOnly Property ReddMinRidColumn() As DataColumn
            Get
                Return Me.dcReddMinRid
            End Get
        End Property

        Public ReadOnly Property ReddRidColumn() As DataColumn
            Get
                Return Me.dcReddRid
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
        ''' Counts every row in the collection, including any whose state is Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates every row as _760_220Row; an index
        ''' outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_220Row
            Get
                Return CType(Me.Rows(index), _760_220Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the dataset's Clone: the copy's column fields are private and must be
        ''' rebound to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_220DataTable = CType(MyBase.Clone, _760_220DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder. The row stays detached, with its Sys_Identity
        ''' already assigned, until Add_760_220Row attaches it.
        ''' </summary>
        Public Function New_760_220Row() As _760_220Row
            Return CType(Me.NewRow, _760_220Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted, so the removal is
        ''' not kept as a pending change.
        ''' </summary>
        Public Sub Remove_760_220Row(ByVal row As _760_220Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns; a row repeating an existing
        ''' five-part key raises a ConstraintException here.
        ''' </summary>
        Public Sub Add_760_220Row(ByVal row As _760_220Row)
            Me.Rows.Add(row)
        End Sub

#Region "Funzioni non previste nell'interfaccia che permettono di generare piu' enumerazioni che fanno riferimento agli stessi dati."
        ''' <summary>
        ''' Enumerates the live Rows collection, so adding or removing rows inside a For Each over
        ''' the table throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

#End Region
        ''' <summary>
        ''' DataTable calls this for every new row, whether it comes from NewRow, loading or
        ''' merging, so all rows are _760_220Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_220Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which class to use when it creates arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_220Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key order set in InitClass: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Nothing is returned when no
        ''' row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_220Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_220Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_220Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The only caller is the table's NewRowFromBuilder, so Table is always the typed table and
        ''' the cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so the properties can reach bridator columns without casting
            ' Table on every access.
            Me.dt760_220 = CType(Table, _760_220DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor reaches its cell through the column object taken from dt760_220 and passes
        ''' the column name to the base-class helper. If the column fields were unbound, Me.Item
        ''' would fail.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.FLAGColumn), Me.dt760_220.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.FLAGColumn), value, Me.dt760_220.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.DatVarColumn), Me.dt760_220.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.DatVarColumn), value, Me.dt760_220.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.OraVarColumn), Me.dt760_220.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.OraVarColumn), value, Me.dt760_220.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.FlagEditColumn), Me.dt760_220.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.FlagEditColumn), value, Me.dt760_220.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.ChiavePadreDicColumn), Me.dt760_220.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.ChiavePadreDicColumn), value, Me.dt760_220.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.ChiavePadreCustomColumn), Me.dt760_220.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.ChiavePadreCustomColumn), value, Me.dt760_220.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.ChiaveCustomColumn), Me.dt760_220.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.ChiaveCustomColumn), value, Me.dt760_220.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.CodFisColumn), Me.dt760_220.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.CodFisColumn), value, Me.dt760_220.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter passes False as the helper's last argument, while the overload
        ''' below passes the caller's bolNegative instead. ReddMin, ReddMinRid and ReddRid follow
        ''' the same pattern.
        ''' </summary>
        Public Property ReddPerd() As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddPerdColumn), Me.dt760_220.ReddPerdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of Long)(Me.Item(Me.dt760_220.ReddPerdColumn), Value, Me.dt760_220.ReddPerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddPerd(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddPerdColumn), Me.dt760_220.ReddPerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddMin() As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddMinColumn), Me.dt760_220.ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me.Item(Me.dt760_220.ReddMinColumn), value, Me.dt760_220.ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddMinColumn), Me.dt760_220.ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdIll() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.PerdIllColumn), Me.dt760_220.PerdIllColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.PerdIllColumn), value, Me.dt760_220.PerdIllColumn.ColumnName)
            End Set
        End Property

        Public Property OpStraord() As System.Int16
            Get
                Return GetFieldShort(Of Object)(Me.Item(Me.dt760_220.OpStraordColumn), Me.dt760_220.OpStraordColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed values are held in one string, and the test is a substring match on
                ' the value's text. For example, 3 gives "3", which is found, so the value is
                ' stored. 9 gives "9", which is not found, so a message box appears and the setter
                ' returns with the cell unchanged and no exception thrown.
                If Not ("0|1|2|3|4|5|6|7").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpStraord della tabella 760_220", value.ToString()))
                    Return
                End If
                SetField(Of Short)(Me.Item(Me.dt760_220.OpStraordColumn), value, Me.dt760_220.OpStraordColumn.ColumnName)
            End Set
        End Property

        Public Property CalcIres() As System.Int16
            Get
                Return GetFieldShort(Of Object)(Me.Item(Me.dt760_220.CalcIresColumn), Me.dt760_220.CalcIresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test against "0|1": 0 and 1 are stored, while 2 shows the message
                ' and leaves the cell as it was.
                If Not ("0|1").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcIres della tabella 760_220", value.ToString()))
                    Return
                End If
                SetField(Of Short)(Me.Item(Me.dt760_220.CalcIresColumn), value, Me.dt760_220.CalcIresColumn.ColumnName)
            End Set
        End Property

        Public Property ReddMinRid() As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddMinRidColumn), Me.dt760_220.ReddMinRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me.Item(Me.dt760_220.ReddMinRidColumn), value, Me.dt760_220.ReddMinRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddMinRid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddMinRidColumn), Me.dt760_220.ReddMinRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddRid() As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddRidColumn), Me.dt760_220.ReddRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me.Item(Me.dt760_220.ReddRidColumn), value, Me.dt760_220.ReddRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddRid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Of Object)(Me.Item(Me.dt760_220.ReddRidColumn), Me.dt760_220.ReddRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Of Object)(Me.Item(Me.dt760_220.Sys_NumArcColumn), Me.dt760_220.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me.Item(Me.dt760_220.Sys_NumArcColumn), value, Me.dt760_220.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An explicit value can overwrite the auto-increment number; the primary key still checks
        ''' it for uniqueness when the row is added or changed.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Of Object)(Me.Item(Me.dt760_220.Sys_IdentityColumn), Me.dt760_220.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Of Integer)(Me.Item(Me.dt760_220.Sys_IdentityColumn), value, Me.dt760_220.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This setter is the only typed way to fill Sys_NumDic, which must be set before the row
        ''' is added because the column rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Of Object)(Me.Item(Me.dt760_220.Sys_NumDicColumn), Me.dt760_220.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Of Integer)(Me.Item(Me.dt760_220.Sys_NumDicColumn), value, Me.dt760_220.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#Region "Private Fields"
        ''' <summary>
        ''' Assigned once in the constructor and never changed, so a row keeps pointing at the table
        ''' that created it.
        ''' </summary>
        Private dt760_220 As _760_220DataTable
#End Region
    End Class

End Class
