' Defines a serializable DataSet holding one table, 760_137, whose columns are built in code with
' fixed lengths and a five-column primary key, plus a row class that exposes each column as a
' property. The DataSet constructors either build the table from scratch through InitClass or,
' when deserialized, rebuild it from the stored XML schema, merge the columns in and then bind the
' column fields by name through InitVars. The row class caches its owning table and reads and
' writes every field through that table's column properties, so those fields must be bound before
' any row property is used. Both Clone overrides call InitVars on the copy for the same reason.
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_137" with bridator typed row class.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_137
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle on the one table, set by InitClass or InitVars and returned by the _760_137
    ''' property. It is Nothing after deserialization if the stored schema held no table named
    ''' 760_137.
    ''' </summary>
    Private dt760_137 As _760_137DataTable

    ''' <summary>
    ''' Produces an empty DataSet whose table and columns are already defined and ready for rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. When the info holds an XmlSchema string, the schema is read into a
    ''' scratch DataSet and an empty typed table of the same name is added here. Merge with
    ''' MissingSchemaAction.Add then copies the scratch table's columns into it by name. InitVars
    ''' has to come after the merge, because before it the typed table has no columns to bind.
    ''' Without a schema string, the table is built as in the parameterless constructor. GetValue
    ''' throws SerializationException when the XmlSchema entry is absent; it does not return
    ''' Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_137") Is Nothing) Then
                ' The table constructor used here copies only the name. The columns arrive through
                ' the Merge below.
                Me.Tables.Add(New _760_137DataTable(ds.Tables("760_137")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' The scratch DataSet holds schema only, so this adds the missing columns to the empty
            ' typed table but brings in no rows.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        ' Row data is loaded last, through the DataSet base, once the table and its columns exist
        ' to receive it.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name to re-bind the cached field, then lets the table re-bind its own
    ''' column fields. It only re-reads references, so it can be called again at any time. If the
    ''' table is missing, the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_137 = CType(Tables("760_137"), _760_137DataTable)
        If Not dt760_137 Is Nothing Then dt760_137.InitVars()
    End Sub

    ''' <summary>
    ''' Runs from the parameterless constructor and when no schema was serialized.
    ''' EnforceConstraints True makes the primary-key constraint defined in the table's InitClass
    ''' reject duplicate keys as rows are added or edited.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_137"
        EnforceConstraints = True

        dt760_137 = New _760_137DataTable
        Tables.Add(dt760_137)
    End Sub
    ''' <summary>
    ''' Returning False keeps the tables from being written out as a DataSet property. The
    ''' constructors rebuild the table themselves instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for relations. InitClass defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the DataSet's tables in order and compares exact runtime types, so a subclass of
    ''' objtype does not match. With GetType(_760_137DataTable) it returns the one table here. With
    ''' any other type it returns Nothing. If objtype matched a table that does not derive from
    ''' DataTableBase, the CType would throw InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than doing a fresh lookup, so it reflects the last InitClass
    ''' or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_137() As _760_137DataTable
        Get
            Return Me.dt760_137
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base clone builds a new ds760_137 and then replaces the tables bridator constructor made,
        ' so dt760_137 would point at a dropped table until InitVars reads it again by name.
        Dim Tmp As ds760_137 = CType(MyBase.Clone(), ds760_137)
        Tmp.InitVars()
        Return Tmp
    End Function

    ''' <summary>
    ''' Typed table. It defines the columns, keeps one field per column so the row class can reach
    ''' columns directly, and sets the key used by FindByKey.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_137DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column. Each field is assigned in one of two ways: by InitClass when the
        ''' table is built from scratch, or by InitVars when the columns come from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns first, then assigns the DataTableBase settings. Both constructors
        ''' assign the same settings, so a change made in one must be copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_137")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; none of its columns or rows are copied. The
        ''' caller must add the columns itself, as the DataSet's deserialization constructor does
        ''' through Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' A column missing from the schema leaves bridator field Nothing with no error here. The
        ''' failure shows up only when the matching row property is used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCalcolo = Columns("Calcolo")
            dcDenomDip = Columns("DenomDip")
            dcDatPart = Columns("DatPart")
            dcDatArr = Columns("DatArr")
            dcNumGG = Columns("NumGG")
            dcEstremiDoc = Columns("EstremiDoc")
            dcCodComDest = Columns("CodComDest")
            dcComDest = Columns("ComDest")
            dcProDest = Columns("ProDest")
            dcCapDest = Columns("CapDest")
            dcIndDest = Columns("IndDest")
            dcTipo = Columns("Tipo")
            dcProvenienza = Columns("Provenienza")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates every column with its type and maximum length. ADO.NET rejects a string longer
        ''' than MaxLength with an exception at assignment. For example, setting FLAG to "AB" fails
        ''' because its limit is 1.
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
            ' "PK" is only an extended property, and ADO.NET does not act on it. The primary key
            ' used by Find and by uniqueness checks is the UniqueConstraint added at the end of
            ' this method.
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
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' An Int16 column with no length limit. Through the Int16 row property, values can
            ' only range from -32768 to 32767.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomDip.MaxLength = 60
            dcDenomDip.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDenomDip)
            dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPart.MaxLength = 8
            Me.Columns.Add(dcDatPart)
            dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatArr.MaxLength = 8
            Me.Columns.Add(dcDatArr)
            ' NumGG is stored on bridator own; nothing here derives it from DatPart and DatArr or
            ' checks it against them.
            dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGG)
            dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEstremiDoc.MaxLength = 10
            Me.Columns.Add(dcEstremiDoc)
            dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComDest.MaxLength = 4
            Me.Columns.Add(dcCodComDest)
            dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDest.MaxLength = 28
            Me.Columns.Add(dcComDest)
            dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDest.MaxLength = 2
            Me.Columns.Add(dcProDest)
            dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDest.MaxLength = 5
            Me.Columns.Add(dcCapDest)
            dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDest.MaxLength = 30
            Me.Columns.Add(dcIndDest)
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipo)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Not part of the key. With seed 1 and step 1, each NewRow on this table hands out the
            ' next number (1, 2, 3 and so on) when the row is created, before it is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Required but given no default value. A row added without an explicit Sys_NumDic
            ' therefore fails at Rows.Add with a null-not-allowed error.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The final True makes these five columns, in this order, the table's PrimaryKey and
            ' makes them non-nullable. A row whose five values match another row's raises
            ' ConstraintException while EnforceConstraints is on. FindByKey must pass its values
            ' in this same order. The key includes Sys_NumArc; DenomDip is not part of it,
            ' although it carries a "PK" extended property.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_137", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the bound fields, and the row class reads every value
        ''' through them. After InitVars on a table that lacks a column, the matching accessor
        ''' returns Nothing.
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property
        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property
        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property
        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property
        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property
        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property
        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property
        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property
        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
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
        ''' Counts every row in the collection, including rows marked Deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts to the typed row. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_137Row
            Get
                Return CType(Me.Rows(index), _760_137Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone returns a new table object. InitVars points the copy's fields at the
        ''' copy's own columns by name, so rows of the copy do not read through references bound
        ''' elsewhere.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim Tmp As _760_137DataTable = CType(MyBase.Clone(), _760_137DataTable)
            Tmp.InitVars()
            Return Tmp
        End Function
        ''' <summary>
        ''' The row is created through NewRowFromBuilder, so the cast succeeds. The row stays
        ''' detached until it is passed to Add_760_137Row, but it already carries its Sys_Identity
        ''' number.
        ''' </summary>
        Public Function New_760_137Row() As _760_137Row
            Return CType(Me.NewRow(), _760_137Row)
        End Function
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending delete remains for
        ''' it.
        ''' </summary>
        Public Sub Remove_760_137Row(ByVal row As _760_137Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The primary key and the non-null columns are checked here. A duplicate key or a missing
        ''' Sys_NumDic throws at this call, and so does a row created by another table.
        ''' </summary>
        Public Sub Add_760_137Row(ByVal row As _760_137Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields DataRow objects that can be cast to _760_137Row, which lets For Each loop with
        ''' the typed row type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        ''' <summary>
        ''' This override makes NewRow and row loading produce _760_137Row instances. Without it,
        ''' the casts in Item, New_760_137Row and the row class would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_137Row(builder)
        End Function
        ''' <summary>
        ''' Lets row arrays built by the table, for example by Select, use the typed row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_137Row)
        End Function
        ''' <summary>
        ''' Looks up one row by the primary key set in InitClass, placing the arguments in that key
        ''' order. Returns Nothing when no row matches. Find throws MissingPrimaryKeyException if
        ''' the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_137Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_137Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property reads the value through the cached table's column field and passes
    ''' it, together with the column name, to the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_137Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, fixed when the row is constructed.
        ''' </summary>
        Private dt760_137 As _760_137DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, so each property reaches bridator column through the
            ' fields bound by InitVars.
            dt760_137 = CType(Me.Table, _760_137DataTable)
        End Sub
        ''' <summary>
        ''' Me(column) reads the current version of the value, so reading any property on a row
        ''' marked Deleted throws before the helper runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.FLAGColumn), Me.dt760_137.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.FLAGColumn), Value, Me.dt760_137.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.DatVarColumn), Me.dt760_137.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.DatVarColumn), Value, Me.dt760_137.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.OraVarColumn), Me.dt760_137.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.OraVarColumn), Value, Me.dt760_137.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.FlagEditColumn), Me.dt760_137.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.FlagEditColumn), Value, Me.dt760_137.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Part of the primary key. Setting it on a row already in the table is checked against the
        ''' other rows, and a duplicate of the full five-value key raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ChiavePadreDicColumn), Me.dt760_137.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ChiavePadreDicColumn), Value, Me.dt760_137.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ChiavePadreCustomColumn), Me.dt760_137.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ChiavePadreCustomColumn), Value, Me.dt760_137.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ChiaveCustomColumn), Me.dt760_137.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ChiaveCustomColumn), Value, Me.dt760_137.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ChiaveMovColumn), Me.dt760_137.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ChiaveMovColumn), Value, Me.dt760_137.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Int16 properties read through GetFieldShort, and their setters pass the Int16 value
        ''' through unchanged.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_137.CalcoloColumn), Me.dt760_137.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_137.CalcoloColumn), Value, Me.dt760_137.CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property DenomDip() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.DenomDipColumn), Me.dt760_137.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.DenomDipColumn), Value, Me.dt760_137.DenomDipColumn.ColumnName)
            End Set
        End Property
        Public Property DatPart() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.DatPartColumn), Me.dt760_137.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.DatPartColumn), Value, Me.dt760_137.DatPartColumn.ColumnName)
            End Set
        End Property
        Public Property DatArr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.DatArrColumn), Me.dt760_137.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.DatArrColumn), Value, Me.dt760_137.DatArrColumn.ColumnName)
            End Set
        End Property
        Public Property NumGG() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_137.NumGGColumn), Me.dt760_137.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_137.NumGGColumn), Value, Me.dt760_137.NumGGColumn.ColumnName)
            End Set
        End Property
        Public Property EstremiDoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.EstremiDocColumn), Me.dt760_137.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.EstremiDocColumn), Value, Me.dt760_137.EstremiDocColumn.ColumnName)
            End Set
        End Property
        Public Property CodComDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.CodComDestColumn), Me.dt760_137.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.CodComDestColumn), Value, Me.dt760_137.CodComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ComDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ComDestColumn), Me.dt760_137.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ComDestColumn), Value, Me.dt760_137.ComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ProDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.ProDestColumn), Me.dt760_137.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.ProDestColumn), Value, Me.dt760_137.ProDestColumn.ColumnName)
            End Set
        End Property
        Public Property CapDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.CapDestColumn), Me.dt760_137.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.CapDestColumn), Value, Me.dt760_137.CapDestColumn.ColumnName)
            End Set
        End Property
        Public Property IndDest() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.IndDestColumn), Me.dt760_137.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.IndDestColumn), Value, Me.dt760_137.IndDestColumn.ColumnName)
            End Set
        End Property
        Public Property Tipo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_137.TipoColumn), Me.dt760_137.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Int16 text never contains "|", so this substring test accepts only 0, 1 and 2.
                ' Any other value raises a message box and is not stored, the field keeps bridator old
                ' value, and the caller gets no exception.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' MsgBox opens a modal dialog on the calling thread, so this setter does not
                    ' return until the dialog is closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_137", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_137.TipoColumn), Value, Me.dt760_137.TipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike Tipo, this setter accepts any Int16 value.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_137.ProvenienzaColumn), Me.dt760_137.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_137.ProvenienzaColumn), Value, Me.dt760_137.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Part of the primary key, like the four Chiave properties, and limited to 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_137.Sys_NumArcColumn), Me.dt760_137.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_137.Sys_NumArcColumn), Value, Me.dt760_137.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing this replaces the number AutoIncrement assigned. The column is outside the key,
        ''' so a duplicate value is not rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_137.Sys_IdentityColumn), Me.dt760_137.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_137.Sys_IdentityColumn), Value, Me.dt760_137.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column forbids nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_137.Sys_NumDicColumn), Me.dt760_137.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_137.Sys_NumDicColumn), Value, Me.dt760_137.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
