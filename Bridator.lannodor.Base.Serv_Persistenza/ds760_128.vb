' Defines a typed DataSet holding one table, "760_128", with typed column accessors and a typed
' row class whose properties read and write cells through base-class helpers. A new instance
' builds the table and its thirteen columns in InitClass. A deserialized instance instead rebuilds
' them from the schema string stored under "XmlSchema" and merges that schema in, falling back to
' InitClass when no string is stored. In both paths the cached table and column fields are bound
' by name, so InitVars must run whenever the table or its columns are replaced, as Clone and the
' deserialization constructor do. Rows are keyed by five columns, one of them auto-incremented,
' and looked up with FindByKey.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

''' <summary>
''' Serializable lets the dataset go through runtime serialization, which uses the protected
''' constructor below; DebuggerStepThrough makes the debugger step over this class's code.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
    Public Class ds760_128
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars and returned by the _760_128 property, so
    ''' it is Nothing until one of them has run and found the table.
    ''' </summary>
    Private dt760_128 As _760_128DataTable
    ''' <summary>
    ''' InitClass names the dataset, turns constraint checks on and adds the typed table with all
    ''' its columns and the unique key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema comes back as a string; when none was stored, the dataset is built as if new.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' Only a table with this exact name gets the typed wrapper; any other table in the
            ' schema reaches the dataset through Merge as a plain DataTable.
            If Not ds.Tables("760_128") Is Nothing Then
                ' The typed table must be added before the merge, so that Merge fills it by name
                ' instead of adding a plain DataTable of bridator own.
                tables.Add(New _760_128DataTable(ds.Tables("760_128")))
            End If
            ' The name and constraint setting come from the stored schema instead of the defaults
            ' that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create every column the schema lists, which
            ' is how the typed table, built without columns by its DataTable constructor, gets
            ' them; the source holds schema only, so no rows are merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Has to follow the merge, because the column fields can only be bound once the
            ' columns exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last, once the table and bridator columns exist.
        MyBase.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the table field, and through it the table's column fields, to the objects now in
    ''' Tables; needed after any step that replaces them, such as deserialization or Clone.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' The lookup is by name: with no table "760_128" the field becomes Nothing and the table
        ' step is skipped, while a table of that name that is not a _760_128DataTable makes the
        ' cast throw.
        dt760_128 = CType(Me.Tables("760_128"), _760_128DataTable)
        If Not dt760_128 Is Nothing Then dt760_128.InitVars()
    End Sub
    ''' <summary>
    ''' Runs only for a new instance; the table's parameterless constructor creates all the columns.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds760_128"
        Me.EnforceConstraints = True
        dt760_128 = New _760_128DataTable()
        tables.Add(dt760_128)
    End Sub
    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps Tables and Relations out of
    ''' property serialization; the constructor above reads the structure back from the schema
    ''' string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
    ''' does; base or derived types do not match. Example: GetType(_760_128DataTable) returns the
    ''' typed table, while GetType(DataTableBase) returns Nothing unless some table is exactly a
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objTable As DataTable In tables
            If Object.Equals(objTable.GetType(), objtype) Then
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables, so it reflects the last run of InitClass
    ''' or InitVars.
    ''' </summary>
    ReadOnly Property _760_128() As _760_128DataTable
        Get
            Return dt760_128
        End Get
    End Property
    ''' <summary>
    ''' MyBase.Clone copies structure only, with no rows; InitVars then points the clone's fields at
    ''' its own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds760_128 As ds760_128 = CType(MyBase.Clone(), ds760_128)
        ds760_128.InitVars()
        Return ds760_128
    End Function
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_128DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Filled either by InitClass, which creates the columns, or by InitVars, which finds
        ''' existing ones by name; the row properties index cells through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcErogazioni As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: creates the columns, then sets the base-class settings
        ''' that both constructors give every instance.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_128")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            [Schema] = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path: takes only the given table's name and creates no
        ''' columns, so columns come from the later Merge and the fields stay Nothing until InitVars
        ''' runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            [Schema] = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' A name missing from Columns leaves its field Nothing, and the matching row property then
        ''' throws when it indexes the row with it.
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
            dcErogazioni = MyBase.Columns("Erogazioni")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Creates the thirteen columns in order, then the unique key over five of them.
        ''' </summary>
        Private Overloads Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength rejects longer strings when a value is set: "A" fits FLAG, "AB" throws.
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
            ' The "PK" extended property goes on three columns only, not on Sys_NumArc or
            ' Sys_Identity, although the unique key below covers all five.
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
            ' Erogazioni and Provenienza are numeric, have no MaxLength and accept DBNull.
            dcErogazioni = New DataColumn("Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogazioni)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Each new row takes the next value, 1, 2, 3 and so on, which keeps the five-column
            ' key distinct even when the other four key values repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so it must be set before
            ' Add_760_128Row, or the add throws.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the primary key, which also marks the five
            ' columns non-null and lets Rows.Find search them in this order; adding a row whose
            ' five values repeat an existing row throws while constraints are enforced.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_128", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property ErogazioniColumn() As DataColumn
            Get
                Return dcErogazioni
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' Item's cast holds because NewRowFromBuilder creates every row of this table as a
        ''' _760_128Row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_128Row
            Get
                Return CType(MyBase.Rows(index), _760_128Row)
            End Get
        End Property
        Public Overrides Function Clone() As System.Data.DataTable
            Dim _760_128 As _760_128DataTable = CType(MyBase.Clone(), _760_128DataTable)
            ' Binds the clone's column fields to bridator own columns.
            _760_128.InitVars()
            Return _760_128
        End Function
        Public Function New_760_128Row() As _760_128Row
            ' The new row is detached and already has bridator Sys_Identity value; it is in the table
            ' only after Add_760_128Row.
            Return CType(NewRow(), _760_128Row)
        End Function
        ''' <summary>
        ''' Rows.Remove drops the row at once; unlike DataRow.Delete, it leaves no Deleted row
        ''' behind for change tracking.
        ''' </summary>
        Public Sub Remove_760_128Row(ByVal row As _760_128Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add checks the non-null columns and the unique key, and rejects a row created by
        ''' another table.
        ''' </summary>
        Public Sub Add_760_128Row(ByVal row As _760_128Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Lets For Each walk the table, yielding each DataRow in the order of Rows.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        ''' <summary>
        ''' This override and GetRowType make NewRow, loads and merges create _760_128Row objects,
        ''' which the casts in Item, New_760_128Row and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_128Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_128Row)
        End Function
        ''' <summary>
        ''' Arguments follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches; on a table
        ''' with no primary key, Rows.Find throws.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_128Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_128Row)
        End Function
    End Class
    ''' <summary>
    ''' Each property hands the current cell and the column name to a base-class helper instead of
    ''' converting or storing the value itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_128Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, set once in the constructor; every accessor indexes through its column
        ''' fields.
        ''' </summary>
        Private dt760_128 As _760_128DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so each property reads bridator column without another
            ' cast.
            dt760_128 = CType(table, _760_128DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                ' Me(column) yields the raw cell, which may be DBNull; converting it to the string
                ' returned is left to GetFieldString.
                Return GetFieldString(Me(dt760_128.FLAGColumn), dt760_128.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value along with the new value and the column
                ' name; what gets stored is decided there.
                SetField(Me(dt760_128.FLAGColumn), Value, dt760_128.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_128.DatVarColumn), dt760_128.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.DatVarColumn), Value, dt760_128.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_128.OraVarColumn), dt760_128.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.OraVarColumn), Value, dt760_128.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_128.FlagEditColumn), dt760_128.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.FlagEditColumn), Value, dt760_128.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_128.ChiavePadreDicColumn), dt760_128.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.ChiavePadreDicColumn), Value, dt760_128.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_128.ChiavePadreCustomColumn), dt760_128.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.ChiavePadreCustomColumn), Value, dt760_128.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_128.ChiaveCustomColumn), dt760_128.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.ChiaveCustomColumn), Value, dt760_128.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_128.CodFisColumn), dt760_128.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.CodFisColumn), Value, dt760_128.CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter passes False as the third argument to GetFieldlong; the
        ''' overload below lets the caller choose it.
        ''' </summary>
        Public Property Erogazioni() As Long
            Get
                Return GetFieldlong(Me(dt760_128.ErogazioniColumn), dt760_128.ErogazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_128.ErogazioniColumn), Value, dt760_128.ErogazioniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Erogazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_128.ErogazioniColumn), dt760_128.ErogazioniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt760_128.ProvenienzaColumn), dt760_128.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_128.ProvenienzaColumn), Value, dt760_128.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_128.Sys_NumArcColumn), dt760_128.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_128.Sys_NumArcColumn), Value, dt760_128.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can store a value other than the generated one; the unique key and the
        ''' non-null rule still apply to it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_128.Sys_IdentityColumn), dt760_128.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_128.Sys_IdentityColumn), Value, dt760_128.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Once the row is in the table this column never holds DBNull, because the column rejects
        ''' it.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_128.Sys_NumDicColumn), dt760_128.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_128.Sys_NumDicColumn), Value, dt760_128.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
