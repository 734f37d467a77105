Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Holds the single typed table 760_145. The debugger steps over this class and bridator nested types.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
                                                               Public Class ds760_145
    Inherits DataSetBase
    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars. It stays Nothing when a deserialized
    ''' schema has no table named 760_145, and the _760_145 property then returns Nothing.
    ''' </summary>
    Private dt760_145 As _760_145DataTable

    ''' <summary>
    ''' Fresh-construction path: InitClass creates the table with all of its columns and its key
    ''' constraint, so the typed properties work at once without calling InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. The table structure comes from the schema text stored under
    ''' "XmlSchema" rather than from InitClass, and the row data is loaded last, once the columns
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists. A stored Nothing takes
        ' the Else branch and builds the default structure.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table made here copies only the table name and has no columns yet. It is
            ' added before the Merge so that Merge matches it by name and fills in its columns,
            ' instead of adding a plain DataTable in its place.
            If ds.Tables("760_145") IsNot Nothing Then
                Me.Tables.Add(New _760_145DataTable(ds.Tables("760_145")))
            End If
            ' The name and the constraint flag are copied from the schema, so a stream that
            ' switched EnforceConstraints off keeps it off here.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds holds only schema and no rows, so this Merge brings in just the missing columns
            ' and tables (MissingSchemaAction.Add).
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge, because the typed table's columns exist only from this
            ' point and InitVars binds them by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the tables built above. If it ran earlier, the rows would
        ' have no matching columns to fill.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name and then its column fields. If no table named 760_145 is
    ''' present, the field becomes Nothing and the table-level rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_145 = CType(MyBase.Tables("760_145"), _760_145DataTable)
        If dt760_145 IsNot Nothing Then Call dt760_145.InitVars()
    End Sub
    ''' <summary>
    ''' EnforceConstraints is True, so the five-column unique constraint added in the table's
    ''' InitClass is checked on every row add or key change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_145"
        Me.EnforceConstraints = True
        dt760_145 = New _760_145DataTable()
        MyBase.Tables.Add(dt760_145)
    End Sub
    ''' <summary>
    ''' Returning False reports the Tables collection as not needing persistence as a property. The
    ''' table structure is rebuilt from the XmlSchema entry in the deserializing constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear scan over the tables, returning the first one whose runtime type equals objtype
    ''' exactly. It returns Nothing when none matches, including for a base type such as
    ''' DataTableBase itself.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' objtype must be a type derived from DataTableBase. A plain DataTable match would
                ' make this cast throw InvalidCastException.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is only correct after InitClass or
    ''' InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property [_760_145]() As _760_145DataTable
        Get
            Return Me.dt760_145
        End Get
    End Property


    ''' <summary>
    ''' The cloned dataset holds new table objects, so InitVars must rebind the clone's cached
    ''' table. Otherwise _760_145 on the clone would return Nothing or this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_145 = CType(MyBase.Clone, ds760_145)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table for 760_145. It keeps one DataColumn field per column and exposes them through
    ''' read-only properties, so row accessors avoid looking up columns by name on every read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_145DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are filled either by InitClass (new columns) or by InitVars (existing
        ''' columns found by name). Each field must belong to this table instance for row access to
        ''' hit the right column.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_T As DataColumn
        Private dcValPart As DataColumn
        Private dcAliquota As DataColumn
        Private dcImpDov As DataColumn
        Private dcImpVers As DataColumn
        Private dcImpDaVers As DataColumn
        Private dcRatez As DataColumn
        Private dcVersCum As DataColumn
        Private dcRataI As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcGiaVers As DataColumn
        Private dcPartPoss As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Normal constructor used by the dataset's InitClass. The base-class metadata is set after
        ''' the columns are created, and the values match the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_145")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the given table, with no columns and no constraint. The
        ''' caller must add the columns afterwards, as the deserializing constructor does through
        ''' Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Lookups are by column name. Any column missing from the table leaves bridator field Nothing,
        ''' and the matching property and row accessors then fail.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookups are by name, so their order does not matter and need not follow InitClass.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_T = MyBase.Columns("Calc_T")
            Me.dcValPart = MyBase.Columns("ValPart")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcImpDov = MyBase.Columns("ImpDov")
            Me.dcImpVers = MyBase.Columns("ImpVers")
            Me.dcImpDaVers = MyBase.Columns("ImpDaVers")
            Me.dcRatez = MyBase.Columns("Ratez")
            Me.dcVersCum = MyBase.Columns("VersCum")
            Me.dcRataI = MyBase.Columns("RataI")
            Me.dcRataII = MyBase.Columns("RataII")
            Me.dcRataIIInt = MyBase.Columns("RataIIInt")
            Me.dcRataIITot = MyBase.Columns("RataIITot")
            Me.dcRataIII = MyBase.Columns("RataIII")
            Me.dcRataIIIInt = MyBase.Columns("RataIIIInt")
            Me.dcRataIIITot = MyBase.Columns("RataIIITot")
            Me.dcGiaVers = MyBase.Columns("GiaVers")
            Me.dcPartPoss = MyBase.Columns("PartPoss")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds all 27 columns and the key constraint. Every column is a plain element with no
        ''' expression and no default value, so a new row starts with DBNull in every column except
        ''' the auto-increment identity.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to string values stored in the row. For example, a two-character
            ' value for FLAG is refused by the column with an ArgumentException.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on the three Chiave columns, although the
            ' unique constraint below also covers Sys_NumArc and Sys_Identity. Code reading this
            ' marker therefore sees three columns, not five.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 column whose typed setter accepts only 0 or 1.
            Me.dcCalc_T = New DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_T)
            ' Int64 columns store whole numbers, while the Rata* columns further down are Decimal.
            ' Code moving values between the two groups must convert explicitly.
            Me.dcValPart = New DataColumn("ValPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValPart)
            Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota)
            Me.dcImpDov = New DataColumn("ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpDov)
            Me.dcImpVers = New DataColumn("ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpVers)
            Me.dcImpDaVers = New DataColumn("ImpDaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpDaVers)
            Me.dcRatez = New DataColumn("Ratez", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRatez.MaxLength = 1
            MyBase.Columns.Add(Me.dcRatez)
            Me.dcVersCum = New DataColumn("VersCum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVersCum.MaxLength = 1
            MyBase.Columns.Add(Me.dcVersCum)
            Me.dcRataI = New DataColumn("RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataI)
            Me.dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataII)
            Me.dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIIInt)
            Me.dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIITot)
            Me.dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIII)
            Me.dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIIIInt)
            Me.dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataIIITot)
            Me.dcGiaVers = New DataColumn("GiaVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGiaVers.MaxLength = 1
            MyBase.Columns.Add(Me.dcGiaVers)
            Me.dcPartPoss = New DataColumn("PartPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPartPoss.MaxLength = 1
            MyBase.Columns.Add(Me.dcPartPoss)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Each row created by NewRow gets the next value, starting at 1 and stepping by 1 (1,
            ' 2, 3…), which keeps the five-column key distinct even when the three Chiave values
            ' and Sys_NumArc repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Not nullable and without a default, so Sys_NumDic must be set on every new row
            ' before Add_760_145Row. Otherwise the add throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' In VB, pk(4) declares five elements, indexes 0 to 4. Their order here is the order
            ' FindByKey must pass values in.
            Dim pk(4) As DataColumn
            pk(0) = Me.dcChiavePadreDic
            pk(1) = Me.dcChiavePadreCustom
            pk(2) = Me.dcChiaveCustom
            pk(3) = Me.dcSys_NumArc
            pk(4) = Me.dcSys_Identity
            ' With isPrimaryKey set to True, these five columns also become the table's
            ' PrimaryKey. That makes them non-nullable, lets Rows.Find work, and makes a second
            ' row with the same five values throw ConstraintException while constraints are
            ' enforced.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_145", pk, True))
        End Sub

        ''' <summary>
        ''' Each column property returns the cached field. On a table whose InitVars found no such
        ''' column, it returns Nothing, and the row accessors that use it fail.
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

        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return Me.dcCalc_T
            End Get
        End Property

        Public ReadOnly Property ValPartColumn() As DataColumn
            Get
                Return Me.dcValPart
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImpDovColumn() As DataColumn
            Get
                Return Me.dcImpDov
            End Get
        End Property

        Public ReadOnly Property ImpVersColumn() As DataColumn
            Get
                Return Me.dcImpVers
            End Get
        End Property

        Public ReadOnly Property ImpDaVersColumn() As DataColumn
            Get
                Return Me.dcImpDaVers
            End Get
        End Property

        Public ReadOnly Property RatezColumn() As DataColumn
            Get
                Return Me.dcRatez
            End Get
        End Property

        Public ReadOnly Property VersCumColumn() As DataColumn
            Get
                Return Me.dcVersCum
            End Get
        End Property

        Public ReadOnly Property RataIColumn() As DataColumn
            Get
                Return Me.dcRataI
            End Get
        End Property

        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return Me.dcRataII
            End Get
        End Property

        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return Me.dcRataIIInt
            End Get
        End Property

        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return Me.dcRataIITot
            End Get
        End Property

        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return Me.dcRataIII
            End Get
        End Property

        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return Me.dcRataIIIInt
            End Get
        End Property

        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return Me.dcRataIIITot
            End Get
        End Property

        Public ReadOnly Property GiaVersColumn() As DataColumn
            Get
                Return Me.dcGiaVers
            End Get
        End Property

        Public ReadOnly Property PartPossColumn() As DataColumn
            Get
                Return Me.dcPartPoss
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
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index to the typed row. It throws IndexOutOfRangeException when index
        ''' is outside 0 to Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_145Row
            Get
                Return CType(MyBase.Rows(index), _760_145Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone gets bridator own DataColumn objects, so InitVars rebinds the fields by column
        ''' name. Otherwise the column properties would return Nothing or columns from another
        ''' table.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_145DataTable = CType(MyBase.Clone, _760_145DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' and already has its Sys_Identity value, but Sys_NumDic and the key strings still need
        ''' values before Add_760_145Row.
        ''' </summary>
        Public Function New_760_145Row() As _760_145Row
            Return CType(Me.NewRow, _760_145Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted. A later save
        ''' therefore sees no deletion for it, unlike DataRow.Delete.
        ''' </summary>
        Public Sub Remove_760_145Row(ByVal row As _760_145Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Throws if the row belongs to another table, if Sys_NumDic or a key column is null, or if
        ''' its five key values duplicate an existing row.
        ''' </summary>
        Public Sub Add_760_145Row(ByVal row As _760_145Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object. Each one is a _760_145Row, but For Each callers must cast,
        ''' and deleted rows are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows created during Merge and
        ''' deserialization, so all rows of this table are typed rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_145Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, such as the result
        ''' of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_145Row)
        End Function

        ''' <summary>
        ''' Values must come in the key order set in InitClass. It returns Nothing when no row
        ''' matches, and throws if the table has no primary key, as when a deserialized schema did
        ''' not carry one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_145Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_145Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for 760_145. Every accessor goes through the column objects of the table that
    ''' created it, so the table's column fields must be bound before any row is read or written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_145Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor. A row always belongs to the table that built it, so the
        ''' reference stays valid for the row's whole life.
        ''' </summary>
        Private dt760_145 As _760_145DataTable

        ''' <summary>
        ''' The typed table is cached once so that each accessor can reach bridator column objects
        ''' without casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_145 = CType(Me.Table, _760_145DataTable)
        End Sub

   
        ''' <summary>
        ''' Each getter passes the current field value and the column name to a base-class GetField*
        ''' helper matched to the column type. Each setter passes the current value, the new value
        ''' and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Reading Item(column) on a row in the Deleted state throws
                ' DeletedRowInaccessibleException, so this getter and the others fail on deleted
                ' rows.
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.FLAGColumn), Me.dt760_145.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.FLAGColumn), Value, Me.dt760_145.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.DatVarColumn), Me.dt760_145.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.DatVarColumn), Value, Me.dt760_145.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.OraVarColumn), Me.dt760_145.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.OraVarColumn), Value, Me.dt760_145.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.FlagEditColumn), Me.dt760_145.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.FlagEditColumn), Value, Me.dt760_145.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is part of the five-column key. Changing it on a row already in the table is
        ''' checked against the unique constraint, and FindByKey must be called with the new value
        ''' afterwards.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.ChiavePadreDicColumn), Me.dt760_145.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.ChiavePadreDicColumn), Value, Me.dt760_145.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.ChiavePadreCustomColumn), Me.dt760_145.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.ChiavePadreCustomColumn), Value, Me.dt760_145.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.ChiaveCustomColumn), Me.dt760_145.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.ChiaveCustomColumn), Value, Me.dt760_145.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_T() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_145.Calc_TColumn), Me.dt760_145.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Plain substring test against "0|1". For an Int16, only "0" and "1" are found: -1
                ' gives "-1" and 10 gives "10", and neither occurs in the list.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A refused value shows a message box and returns without storing, so the
                    ' field keeps bridator old value. The caller gets no exception and no return value,
                    ' so it must read the field back if it needs to know the outcome.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T della tabella 760_145", Value.ToString))
                    Return
                End If
                MyBase.SetField(Me.Item(Me.dt760_145.Calc_TColumn), Value, Me.dt760_145.Calc_TColumn.ColumnName)
            End Set
        End Property
        Public Property ValPart() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ValPartColumn), Me.dt760_145.ValPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.Item(Me.dt760_145.ValPartColumn), Value, Me.dt760_145.ValPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload selected by its Boolean argument. It reads the same value as ValPart
        ''' and passes bolNegative on to the base helper, and the other numeric columns follow the
        ''' same pattern.
        ''' </summary>
        Public ReadOnly Property ValPart(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ValPartColumn), Me.dt760_145.ValPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Aliquota() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt760_145.AliquotaColumn), Me.dt760_145.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Pipes are added on both sides so that only whole entries match, accepting 0, 14
                ' and 16. For example, 1 becomes "|1|", which is refused even though the digit 1
                ' appears in "14".
                If Not "|0|14|16|".Contains("|" & Value.ToString & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_145", Value.ToString))
                    Return
                End If
                MyBase.SetField(Me.Item(Me.dt760_145.AliquotaColumn), Value, Me.dt760_145.AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property ImpDov() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpDovColumn), Me.dt760_145.ImpDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.Item(Me.dt760_145.ImpDovColumn), Value, Me.dt760_145.ImpDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpDovColumn), Me.dt760_145.ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpVersColumn), Me.dt760_145.ImpVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.Item(Me.dt760_145.ImpVersColumn), Value, Me.dt760_145.ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpVersColumn), Me.dt760_145.ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDaVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpDaVersColumn), Me.dt760_145.ImpDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me.Item(Me.dt760_145.ImpDaVersColumn), Value, Me.dt760_145.ImpDaVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDaVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_145.ImpDaVersColumn), Me.dt760_145.ImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ratez() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.RatezColumn), Me.dt760_145.RatezColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.RatezColumn), Value, Me.dt760_145.RatezColumn.ColumnName)
            End Set
        End Property

        Public Property VersCum() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.VersCumColumn), Me.dt760_145.VersCumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.VersCumColumn), Value, Me.dt760_145.VersCumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Rata* accessors use the Decimal helper, and each has a read-only overload that takes
        ''' the bolNegative flag.
        ''' </summary>
        Public Property RataI() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIColumn), Me.dt760_145.RataIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIColumn), Value, Me.dt760_145.RataIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIColumn), Me.dt760_145.RataIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIColumn), Me.dt760_145.RataIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIIColumn), Value, Me.dt760_145.RataIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIColumn), Me.dt760_145.RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIntColumn), Me.dt760_145.RataIIIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIIIntColumn), Value, Me.dt760_145.RataIIIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIntColumn), Me.dt760_145.RataIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIITotColumn), Me.dt760_145.RataIITotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIITotColumn), Value, Me.dt760_145.RataIITotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIITotColumn), Me.dt760_145.RataIITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIColumn), Me.dt760_145.RataIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIIIColumn), Value, Me.dt760_145.RataIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIColumn), Me.dt760_145.RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIIntColumn), Me.dt760_145.RataIIIIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIIIIntColumn), Value, Me.dt760_145.RataIIIIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIIIntColumn), Me.dt760_145.RataIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIITotColumn), Me.dt760_145.RataIIITotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_145.RataIIITotColumn), Value, Me.dt760_145.RataIIITotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_145.RataIIITotColumn), Me.dt760_145.RataIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GiaVers() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.GiaVersColumn), Me.dt760_145.GiaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.GiaVersColumn), Value, Me.dt760_145.GiaVersColumn.ColumnName)
            End Set
        End Property
        Public Property PartPoss() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.PartPossColumn), Me.dt760_145.PartPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.PartPossColumn), Value, Me.dt760_145.PartPossColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is the fourth key value and is limited to three characters by the column's
        ''' MaxLength.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt760_145.Sys_NumArcColumn), Me.dt760_145.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(Me.dt760_145.Sys_NumArcColumn), Value, Me.dt760_145.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning this property replaces the auto-increment value. The new value must not
        ''' duplicate the identity of another row with the same other four key values.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt760_145.Sys_IdentityColumn), Me.dt760_145.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(Me.dt760_145.Sys_IdentityColumn), Value, Me.dt760_145.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required on every row because the column does not allow nulls. It is not part of the
        ''' key, so duplicates are allowed.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(Me.dt760_145.Sys_NumDicColumn), Me.dt760_145.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(Me.dt760_145.Sys_NumDicColumn), Value, Me.dt760_145.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
