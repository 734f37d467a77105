Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' A typed DataSet built on DataSetBase that holds one typed table registered under the name
''' "760_356", with typed row objects for reading and writing cells. Serializable lets binary
''' serialization go through the protected constructor that takes SerializationInfo, which rebuilds
''' the table from a stored XML schema. DebuggerStepThrough makes the debugger step over the members
''' of this class instead of into them, and the nested table and row classes carry the same
''' attribute.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_356
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the one typed table in Tables. InitClass sets it for a freshly built
    ''' DataSet, and InitVars re-reads it by name after deserialization or cloning. Whenever the
    ''' Tables collection is rebuilt, this field must be refreshed, or the _760_356 property would
    ''' hand out a table that no longer belongs to this DataSet. It stays Nothing when a
    ''' deserialized schema holds no table named "760_356".
    ''' </summary>
    Private dt760_356 As _760_356DataTable


    ' COSTRUTTORE 
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization entry point. The schema is taken from the serialized "XmlSchema" entry
    ''' rather than from InitClass, so a DataSet serialized with extra columns or constraints keeps
    ''' them. Only when that entry holds Nothing is the code-defined schema used. Row data is
    ''' restored last by GetSerializationData, once the tables it fills exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' GetValue throws a SerializationException when no "XmlSchema" entry exists. When the
        ' entry exists but holds Nothing, CStr keeps Nothing and the Else branch below falls back
        ' to InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not (strSchema Is Nothing) Then
            ' Scratch DataSet used only to parse the schema text. It never receives rows, so the
            ' Merge further down transfers schema objects (tables, columns, constraints) and no
            ' data.
            Dim ds As DataSet = New DataSet

            ' ReadXmlSchema parses the XSD from memory through a StringReader, so no file is
            ' touched. Malformed schema text makes this call throw, and the constructor then fails
            ' before any table is added.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added first, using the constructor that copies only the table
            ' name, so it has no columns yet. Adding it before Merge matters: Merge then finds an
            ' existing table called "760_356" and adds the missing columns to this typed object
            ' instead of creating a plain DataTable. When the schema has no such table, nothing is
            ' added and the typed field ends up Nothing.
            If Not (ds.Tables("760_356") Is Nothing) Then Tables.Add(New _760_356DataTable(ds.Tables("760_356")))

            ' The DataSet name comes from the serialized schema, not from the "ds760_356" literal
            ' that InitClass uses.
            DataSetName = ds.DataSetName

            ' Copied before Merge so that the merged schema and the rows loaded later by
            ' GetSerializationData are checked under the same constraint setting the serialized
            ' DataSet had.
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies into this
            ' DataSet every table, column and constraint of the parsed schema that is not present
            ' yet. Because the typed table already exists by name, its columns, and the unique key
            ' when the schema carries it, are added onto that typed instance.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only now do the columns exist. Binding earlier
            ' would leave every column field of the typed table Nothing.
            InitVars()
        Else
            ' No schema was stored, so the code-defined schema is built exactly as the
            ' parameterless constructor builds it.
            InitClass()
        End If
        ' Inherited DataSet method that reads the serialized row data from info into the tables
        ' prepared above. It runs after both branches because rows can only be loaded into a table
        ' whose columns already exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then lets the table rebind its column fields, so
    ''' that afterwards every typed reference points at objects inside this DataSet. It only reads
    ''' and assigns references, so calling it repeatedly is harmless. The deserialization
    ''' constructor and Clone both depend on it.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables(name) yields Nothing when no table has that name. If a table with that name
        ' exists but is not a _760_356DataTable, CType throws an InvalidCastException.
        dt760_356 = CType(Tables("760_356"), _760_356DataTable)

        ' Guard for the Nothing case, where there are no column fields to bind.
        If Not (dt760_356 Is Nothing) Then dt760_356.InitVars()
    End Sub

    ''' <summary>
    ''' Code-defined schema: one typed table whose parameterless constructor already creates all the
    ''' columns and the unique key. EnforceConstraints True means that key is checked on every row
    ''' add and every key change, so a duplicate throws at once.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds760_356"
        EnforceConstraints = True

        ' Created with the parameterless table constructor, so the columns and the constraint
        ' exist before the table joins the collection. The field is assigned first, so _760_356
        ' and the Tables entry are the same object.
        dt760_356 = New _760_356DataTable
        Tables.Add(dt760_356)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables property from being serialized on its own. The table is
    ''' instead recreated by this class's constructors, either from InitClass or from the serialized
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same rule applies to Relations; this class defines no relations, so there is nothing to
    ''' persist separately.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan that compares each table's exact runtime type with objtype through Is, so a type
    ''' derived from objtype, or a base type such as DataTable, does not match. For example,
    ''' GetType(ds760_356._760_356DataTable) finds the single table, while GetType(DataTable) finds
    ''' nothing. The first match wins. The CType at the return throws an InvalidCastException if
    ''' objtype is a DataTable type that does not derive from DataTableBase and a table of that type
    ''' is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        ' Restituisce la tabella di tipo type
        ' Altrimenti ritorna Nothing
        Dim dt As Data.DataTable
        ' With a single table in the collection, the loop makes at most one comparison.
        For Each dt In Me.Tables
            If dt.GetType() Is objtype Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' No access modifier is written, so VB makes the property Public. It returns the cached field
    ''' as it is, which can be Nothing after deserializing a schema without the table; callers that
    ''' accept deserialized instances should check for that.
    ''' </summary>
    ReadOnly Property _760_356() As _760_356DataTable
        Get
            Return dt760_356
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but no rows, and the CType on the next line throws unless
    ''' it produced a ds760_356. InitVars then runs on the copy so that its typed field and column
    ''' fields point at the clone's own table and columns. Without it, the clone's _760_356 property
    ''' could refer to a table object other than the one in its Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_356 = CType(MyBase.Clone, ds760_356)

        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_356". It defines the schema in InitClass, binds column fields in
    ''' InitVars, exposes each DataColumn through a read-only property, and offers typed row
    ''' creation, removal, indexing and lookup by the five-column key. Rows are created as
    ''' _760_356Row through NewRowFromBuilder, which is what lets the typed casts in this class
    ''' succeed. Implementing IEnumerable lets a For Each loop run directly over the table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_356DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column, holding the DataColumn object itself. InitClass fills them when
        ''' the table builds its own schema, and InitVars fills them by name when columns come from
        ''' elsewhere (merge or clone). The *Column properties return these fields and every row
        ''' accessor reads them, so a field left Nothing breaks the matching row property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcC1DiCui As DataColumn
        Private dcC1Utili As DataColumn
        Private dcC1Plusv As DataColumn
        Private dcC1 As DataColumn
        Private dcC2Reti As DataColumn
        Private dcC2IperAmm As DataColumn
        Private dcC2PatentBox As DataColumn
        Private dcC2 As DataColumn
        Private dcC3Man As DataColumn
        Private dcC3ReddImp As DataColumn
        Private dcC3 As DataColumn
        Private dcC4 As DataColumn
        Private dcC5 As DataColumn
        ''' <summary>
        ''' Twenty-four Cod/Val pairs follow; in each, the code is a String column of at most two
        ''' characters and the value is an Int64 column. Their numeric suffixes are not contiguous
        ''' (01 to 04, 26 to 29, 34 to 38, 41 to 47, 99, then 48 to 50), and the same names appear
        ''' in the fields, InitVars, InitClass, the column properties and the row properties. Adding
        ''' or renaming a pair therefore means changing every one of those sections with identical
        ''' spelling.
        ''' </summary>
        Private dcC6VarDimCod01 As DataColumn
        Private dcC6VarDimVal01 As DataColumn
        Private dcC6VarDimCod02 As DataColumn
        Private dcC6VarDimVal02 As DataColumn
        Private dcC6VarDimCod03 As DataColumn
        Private dcC6VarDimVal03 As DataColumn
        Private dcC6VarDimCod04 As DataColumn
        Private dcC6VarDimVal04 As DataColumn
        Private dcC6VarDimCod26 As DataColumn
        Private dcC6VarDimVal26 As DataColumn
        Private dcC6VarDimCod27 As DataColumn
        Private dcC6VarDimVal27 As DataColumn
        Private dcC6VarDimCod28 As DataColumn
        Private dcC6VarDimVal28 As DataColumn
        Private dcC6VarDimCod29 As DataColumn
        Private dcC6VarDimVal29 As DataColumn
        ''' <summary>
        ''' Filler01 and Filler02 have the same String(2)/Int64 shape as a Cod/Val pair and sit
        ''' between pair 29 and pair 34.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcC6VarDimCod34 As DataColumn
        Private dcC6VarDimVal34 As DataColumn
        Private dcC6VarDimCod35 As DataColumn
        Private dcC6VarDimVal35 As DataColumn
        Private dcC6VarDimCod36 As DataColumn
        Private dcC6VarDimVal36 As DataColumn
        Private dcC6VarDimCod37 As DataColumn
        Private dcC6VarDimVal37 As DataColumn
        Private dcC6VarDimCod38 As DataColumn
        Private dcC6VarDimVal38 As DataColumn
        Private dcC6VarDimCod41 As DataColumn
        Private dcC6VarDimVal41 As DataColumn
        Private dcC6VarDimCod42 As DataColumn
        Private dcC6VarDimVal42 As DataColumn
        Private dcC6VarDimCod43 As DataColumn
        Private dcC6VarDimVal43 As DataColumn
        Private dcC6VarDimCod44 As DataColumn
        Private dcC6VarDimVal44 As DataColumn
        Private dcC6VarDimCod45 As DataColumn
        Private dcC6VarDimVal45 As DataColumn
        Private dcC6VarDimCod46 As DataColumn
        Private dcC6VarDimVal46 As DataColumn
        Private dcC6VarDimCod47 As DataColumn
        Private dcC6VarDimVal47 As DataColumn
        Private dcC6VarDimCod99 As DataColumn
        Private dcC6VarDimVal99 As DataColumn
        Private dcC6 As DataColumn
        Private dcC7 As DataColumn
        Private dcC8 As DataColumn
        Private dcC9PerdPiena As DataColumn
        Private dcC9DiCui As DataColumn
        Private dcC9 As DataColumn
        Private dcC10 As DataColumn
        ''' <summary>
        ''' The C21_ group mixes types. C21_Art167 is the only Int16 column; C21_CodIdEst,
        ''' C21_CodEst and C21_CodFis are strings with maximum lengths of 20, 3 and 16; the rest are
        ''' Int64.
        ''' </summary>
        Private dcC21_Art167 As DataColumn
        Private dcC21_CodIdEst As DataColumn
        Private dcC21_CodEst As DataColumn
        Private dcC21_Periodo5 As DataColumn
        Private dcC21_Periodo4 As DataColumn
        Private dcC21_Periodo3 As DataColumn
        Private dcC21_Periodo2 As DataColumn
        Private dcC21_Periodo1 As DataColumn
        Private dcC21_PerdNetta As DataColumn
        Private dcC21_PerdNettaRic As DataColumn
        Private dcC21_ReddImp As DataColumn
        Private dcC21_PerdNettaRes As DataColumn
        Private dcC21_PerdNettaResTr As DataColumn
        Private dcC21_CodFis As DataColumn
        ''' <summary>
        ''' Sys_Identity is an auto-numbered Int32. Sys_ProcessId and Sys_UserNumber are plain Int32
        ''' columns that become part of the unique key in InitClass.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' Declared after the Sys_ columns and added in the same position by InitClass, so pairs 48
        ''' to 50 have the last ordinals of the table.
        ''' </summary>
        Private dcC6VarDimCod48 As DataColumn
        Private dcC6VarDimVal48 As DataColumn
        Private dcC6VarDimCod49 As DataColumn
        Private dcC6VarDimVal49 As DataColumn
        Private dcC6VarDimCod50 As DataColumn
        Private dcC6VarDimVal50 As DataColumn

        ''' <summary>
        ''' Builds a complete table. The base receives the name "760_356", which must stay equal to
        ''' the lookup string ds760_356 uses in Tables("760_356"), and InitClass creates the columns
        ''' and the key. The five assignments that follow set base-class properties, and the
        ''' table-copying constructor below assigns the same literal values, so a change to one list
        ''' must be made in the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_356")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table: no columns, rows or constraints are copied, and
        ''' InitClass is not called, so every column field stays Nothing. The caller must add the
        ''' columns itself, as the deserialization constructor does through Merge, and then call
        ''' InitVars before any typed row is used.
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
        ''' Rebinds each column field by name from the Columns collection. The indexer returns
        ''' Nothing for an absent name instead of throwing, so a schema lacking, for example,
        ''' "C21_CodFis" leaves dcC21_CodFis Nothing, and only a later use of the C21_CodFis row
        ''' property fails. The names here must match those given in InitClass; the order of the
        ''' assignments does not matter.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcC1DiCui = MyBase.Columns("C1DiCui")
            dcC1Utili = MyBase.Columns("C1Utili")
            dcC1Plusv = MyBase.Columns("C1Plusv")
            dcC1 = MyBase.Columns("C1")
            dcC2Reti = MyBase.Columns("C2Reti")
            dcC2IperAmm = MyBase.Columns("C2IperAmm")
            dcC2PatentBox = MyBase.Columns("C2PatentBox")
            dcC2 = MyBase.Columns("C2")
            dcC3Man = MyBase.Columns("C3Man")
            dcC3ReddImp = MyBase.Columns("C3ReddImp")
            dcC3 = MyBase.Columns("C3")
            dcC4 = MyBase.Columns("C4")
            dcC5 = MyBase.Columns("C5")
            dcC6VarDimCod01 = MyBase.Columns("C6VarDimCod01")
            dcC6VarDimVal01 = MyBase.Columns("C6VarDimVal01")
            dcC6VarDimCod02 = MyBase.Columns("C6VarDimCod02")
            dcC6VarDimVal02 = MyBase.Columns("C6VarDimVal02")
            dcC6VarDimCod03 = MyBase.Columns("C6VarDimCod03")
            dcC6VarDimVal03 = MyBase.Columns("C6VarDimVal03")
            dcC6VarDimCod04 = MyBase.Columns("C6VarDimCod04")
            dcC6VarDimVal04 = MyBase.Columns("C6VarDimVal04")
            dcC6VarDimCod26 = MyBase.Columns("C6VarDimCod26")
            dcC6VarDimVal26 = MyBase.Columns("C6VarDimVal26")
            dcC6VarDimCod27 = MyBase.Columns("C6VarDimCod27")
            dcC6VarDimVal27 = MyBase.Columns("C6VarDimVal27")
            dcC6VarDimCod28 = MyBase.Columns("C6VarDimCod28")
            dcC6VarDimVal28 = MyBase.Columns("C6VarDimVal28")
            dcC6VarDimCod29 = MyBase.Columns("C6VarDimCod29")
            dcC6VarDimVal29 = MyBase.Columns("C6VarDimVal29")
            dcFiller01 = MyBase.Columns("Filler01")
            dcFiller02 = MyBase.Columns("Filler02")
            dcC6VarDimCod34 = MyBase.Columns("C6VarDimCod34")
            dcC6VarDimVal34 = MyBase.Columns("C6VarDimVal34")
            dcC6VarDimCod35 = MyBase.Columns("C6VarDimCod35")
            dcC6VarDimVal35 = MyBase.Columns("C6VarDimVal35")
            dcC6VarDimCod36 = MyBase.Columns("C6VarDimCod36")
            dcC6VarDimVal36 = MyBase.Columns("C6VarDimVal36")
            dcC6VarDimCod37 = MyBase.Columns("C6VarDimCod37")
            dcC6VarDimVal37 = MyBase.Columns("C6VarDimVal37")
            dcC6VarDimCod38 = MyBase.Columns("C6VarDimCod38")
            dcC6VarDimVal38 = MyBase.Columns("C6VarDimVal38")
            dcC6VarDimCod41 = MyBase.Columns("C6VarDimCod41")
            dcC6VarDimVal41 = MyBase.Columns("C6VarDimVal41")
            dcC6VarDimCod42 = MyBase.Columns("C6VarDimCod42")
            dcC6VarDimVal42 = MyBase.Columns("C6VarDimVal42")
            dcC6VarDimCod43 = MyBase.Columns("C6VarDimCod43")
            dcC6VarDimVal43 = MyBase.Columns("C6VarDimVal43")
            dcC6VarDimCod44 = MyBase.Columns("C6VarDimCod44")
            dcC6VarDimVal44 = MyBase.Columns("C6VarDimVal44")
            dcC6VarDimCod45 = MyBase.Columns("C6VarDimCod45")
            dcC6VarDimVal45 = MyBase.Columns("C6VarDimVal45")
            dcC6VarDimCod46 = MyBase.Columns("C6VarDimCod46")
            dcC6VarDimVal46 = MyBase.Columns("C6VarDimVal46")
            dcC6VarDimCod47 = MyBase.Columns("C6VarDimCod47")
            dcC6VarDimVal47 = MyBase.Columns("C6VarDimVal47")
            dcC6VarDimCod99 = MyBase.Columns("C6VarDimCod99")
            dcC6VarDimVal99 = MyBase.Columns("C6VarDimVal99")
            dcC6 = MyBase.Columns("C6")
            dcC7 = MyBase.Columns("C7")
            dcC8 = MyBase.Columns("C8")
            dcC9PerdPiena = MyBase.Columns("C9PerdPiena")
            dcC9DiCui = MyBase.Columns("C9DiCui")
            dcC9 = MyBase.Columns("C9")
            dcC10 = MyBase.Columns("C10")
            dcC21_Art167 = MyBase.Columns("C21_Art167")
            dcC21_CodIdEst = MyBase.Columns("C21_CodIdEst")
            dcC21_CodEst = MyBase.Columns("C21_CodEst")
            dcC21_Periodo5 = MyBase.Columns("C21_Periodo5")
            dcC21_Periodo4 = MyBase.Columns("C21_Periodo4")
            dcC21_Periodo3 = MyBase.Columns("C21_Periodo3")
            dcC21_Periodo2 = MyBase.Columns("C21_Periodo2")
            dcC21_Periodo1 = MyBase.Columns("C21_Periodo1")
            dcC21_PerdNetta = MyBase.Columns("C21_PerdNetta")
            dcC21_PerdNettaRic = MyBase.Columns("C21_PerdNettaRic")
            dcC21_ReddImp = MyBase.Columns("C21_ReddImp")
            dcC21_PerdNettaRes = MyBase.Columns("C21_PerdNettaRes")
            dcC21_PerdNettaResTr = MyBase.Columns("C21_PerdNettaResTr")
            dcC21_CodFis = MyBase.Columns("C21_CodFis")
            ' The Sys_ fields are bound like the others. FindByKey does not go through these
            ' fields; it relies on the table's PrimaryKey instead.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
            dcC6VarDimCod48 = MyBase.Columns("C6VarDimCod48")
            dcC6VarDimVal48 = MyBase.Columns("C6VarDimVal48")
            dcC6VarDimCod49 = MyBase.Columns("C6VarDimCod49")
            dcC6VarDimVal49 = MyBase.Columns("C6VarDimVal49")
            dcC6VarDimCod50 = MyBase.Columns("C6VarDimCod50")
            dcC6VarDimVal50 = MyBase.Columns("C6VarDimVal50")

        End Sub

        ''' <summary>
        ''' Creates the columns one by one in the order of this method, which fixes their ordinals:
        ''' FLAG is 0, ChiavePadre 1, ChiaveCustom 2, ChiaveMov 3, and so on. Each column passes
        ''' Nothing as its expression, so it stores values rather than computing them, and
        ''' MappingType.Element, so it is written as an XML element when the table is written as
        ''' XML. The method ends with the unique constraint, which needs the key columns to be in
        ''' the table already.
        ''' </summary>
        Private Sub InitClass()

            ' MaxLength 1 is enforced by the column: storing "A" works, while storing "AB" throws
            ' an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' The three Chiave columns carry an extended property "PK" set to True and are the
            ' first three members of the unique key. The key at the end of this method also
            ' includes Sys_ProcessId and Sys_UserNumber, which carry no such property.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is limited to 3 characters, one fewer than ChiavePadre and ChiaveMov (4
            ' each). A FindByKey argument longer than its column's limit can therefore never match
            ' a stored row.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            ' The numeric columns have no MaxLength, allow DBNull and default to DBNull, so a new
            ' row holds DBNull in each of them until a value is set. What the row properties
            ' return for DBNull is decided by GetFieldlong.
            dcC1DiCui = New DataColumn("C1DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC1DiCui)

            dcC1Utili = New DataColumn("C1Utili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC1Utili)

            dcC1Plusv = New DataColumn("C1Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC1Plusv)

            dcC1 = New DataColumn("C1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC1)

            dcC2Reti = New DataColumn("C2Reti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC2Reti)

            dcC2IperAmm = New DataColumn("C2IperAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC2IperAmm)

            dcC2PatentBox = New DataColumn("C2PatentBox", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC2PatentBox)

            dcC2 = New DataColumn("C2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC2)

            dcC3Man = New DataColumn("C3Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC3Man)

            dcC3ReddImp = New DataColumn("C3ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC3ReddImp)

            dcC3 = New DataColumn("C3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC3)

            dcC4 = New DataColumn("C4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC4)

            dcC5 = New DataColumn("C5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC5)

            ' First Cod/Val pair: the code column is limited to 2 characters and the value column
            ' is Int64. The pattern repeats for every pair below, always with the code first, so
            ' the Cod and Val columns of one pair have consecutive ordinals.
            dcC6VarDimCod01 = New DataColumn("C6VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod01.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod01)

            dcC6VarDimVal01 = New DataColumn("C6VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal01)

            dcC6VarDimCod02 = New DataColumn("C6VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod02.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod02)

            dcC6VarDimVal02 = New DataColumn("C6VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal02)

            dcC6VarDimCod03 = New DataColumn("C6VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod03.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod03)

            dcC6VarDimVal03 = New DataColumn("C6VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal03)

            dcC6VarDimCod04 = New DataColumn("C6VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod04.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod04)

            dcC6VarDimVal04 = New DataColumn("C6VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal04)

            ' The numbering jumps from pair 04 to pair 26 here. These names are matched one to one
            ' by InitVars and by the properties, so the gap must be kept identical everywhere.
            dcC6VarDimCod26 = New DataColumn("C6VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod26.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod26)

            dcC6VarDimVal26 = New DataColumn("C6VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal26)

            dcC6VarDimCod27 = New DataColumn("C6VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod27.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod27)

            dcC6VarDimVal27 = New DataColumn("C6VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal27)

            dcC6VarDimCod28 = New DataColumn("C6VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod28.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod28)

            dcC6VarDimVal28 = New DataColumn("C6VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal28)

            dcC6VarDimCod29 = New DataColumn("C6VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod29.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod29)

            dcC6VarDimVal29 = New DataColumn("C6VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal29)

            ' Filler01 and Filler02 repeat the pair shape (String of 2, Int64) between pairs 29
            ' and 34, and they have row properties like any other column.
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 2
            MyBase.Columns.Add(dcFiller01)

            dcFiller02 = New DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)

            dcC6VarDimCod34 = New DataColumn("C6VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod34.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod34)

            dcC6VarDimVal34 = New DataColumn("C6VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal34)

            dcC6VarDimCod35 = New DataColumn("C6VarDimCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod35.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod35)

            dcC6VarDimVal35 = New DataColumn("C6VarDimVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal35)

            dcC6VarDimCod36 = New DataColumn("C6VarDimCod36", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod36.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod36)

            dcC6VarDimVal36 = New DataColumn("C6VarDimVal36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal36)

            dcC6VarDimCod37 = New DataColumn("C6VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod37.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod37)

            dcC6VarDimVal37 = New DataColumn("C6VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal37)

            dcC6VarDimCod38 = New DataColumn("C6VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod38.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod38)

            dcC6VarDimVal38 = New DataColumn("C6VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal38)

            dcC6VarDimCod41 = New DataColumn("C6VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod41.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod41)

            dcC6VarDimVal41 = New DataColumn("C6VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal41)

            dcC6VarDimCod42 = New DataColumn("C6VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod42.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod42)

            dcC6VarDimVal42 = New DataColumn("C6VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal42)

            dcC6VarDimCod43 = New DataColumn("C6VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod43.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod43)

            dcC6VarDimVal43 = New DataColumn("C6VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal43)

            dcC6VarDimCod44 = New DataColumn("C6VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod44.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod44)

            dcC6VarDimVal44 = New DataColumn("C6VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal44)

            dcC6VarDimCod45 = New DataColumn("C6VarDimCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod45.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod45)

            dcC6VarDimVal45 = New DataColumn("C6VarDimVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal45)

            dcC6VarDimCod46 = New DataColumn("C6VarDimCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod46.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod46)

            dcC6VarDimVal46 = New DataColumn("C6VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal46)

            dcC6VarDimCod47 = New DataColumn("C6VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod47.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod47)

            dcC6VarDimVal47 = New DataColumn("C6VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal47)

            ' Pair 99 is added before the plain Int64 columns C6 to C10, while pairs 48 to 50 come
            ' later, after the Sys_ columns.
            dcC6VarDimCod99 = New DataColumn("C6VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod99.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod99)

            dcC6VarDimVal99 = New DataColumn("C6VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal99)

            ' C6 through C10, including C9PerdPiena and C9DiCui, are Int64 like C1 to C5, and each
            ' gets the same two getters in the row class.
            dcC6 = New DataColumn("C6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6)

            dcC7 = New DataColumn("C7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC7)

            dcC8 = New DataColumn("C8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC8)

            dcC9PerdPiena = New DataColumn("C9PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC9PerdPiena)

            dcC9DiCui = New DataColumn("C9DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC9DiCui)

            dcC9 = New DataColumn("C9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC9)

            dcC10 = New DataColumn("C10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC10)

            ' The only Int16 column. It holds values from -32768 to 32767, and its row property
            ' reads through GetFieldShort without the bolNegative overload that the Int64 columns
            ' have.
            dcC21_Art167 = New DataColumn("C21_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Art167)

            ' Identifier string of at most 20 characters; C21_CodEst below is limited to 3.
            dcC21_CodIdEst = New DataColumn("C21_CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC21_CodIdEst.MaxLength = 20
            MyBase.Columns.Add(dcC21_CodIdEst)

            dcC21_CodEst = New DataColumn("C21_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC21_CodEst.MaxLength = 3
            MyBase.Columns.Add(dcC21_CodEst)

            ' The five Periodo columns are added from 5 down to 1, so C21_Periodo5 gets the lowest
            ' ordinal of the five.
            dcC21_Periodo5 = New DataColumn("C21_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Periodo5)

            dcC21_Periodo4 = New DataColumn("C21_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Periodo4)

            dcC21_Periodo3 = New DataColumn("C21_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Periodo3)

            dcC21_Periodo2 = New DataColumn("C21_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Periodo2)

            dcC21_Periodo1 = New DataColumn("C21_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_Periodo1)

            dcC21_PerdNetta = New DataColumn("C21_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_PerdNetta)

            dcC21_PerdNettaRic = New DataColumn("C21_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_PerdNettaRic)

            dcC21_ReddImp = New DataColumn("C21_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_ReddImp)

            dcC21_PerdNettaRes = New DataColumn("C21_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_PerdNettaRes)

            dcC21_PerdNettaResTr = New DataColumn("C21_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC21_PerdNettaResTr)

            ' At most 16 characters; a longer string is rejected with an ArgumentException when it
            ' is stored.
            dcC21_CodFis = New DataColumn("C21_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC21_CodFis.MaxLength = 16
            MyBase.Columns.Add(dcC21_CodFis)

            ' Auto-numbered and non-nullable: with seed 1 and step 1, the first row added receives
            ' 1, the next 2, and so on. The column is not part of the unique key, so these numbers
            ' take no part in FindByKey, and a value assigned explicitly through the setter is not
            ' checked for duplicates by this table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' No constraint is placed on these two columns here, but the unique key below includes
            ' them. A primary-key constraint makes its columns refuse DBNull, so each row needs
            ' both values set before it is added.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' Pairs 48 to 50 are added after the Sys_ columns, so their ordinals follow
            ' Sys_UserNumber even though their numbers fall between 47 and 99.
            dcC6VarDimCod48 = New DataColumn("C6VarDimCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod48.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod48)

            dcC6VarDimVal48 = New DataColumn("C6VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal48)

            dcC6VarDimCod49 = New DataColumn("C6VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod49.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod49)

            dcC6VarDimVal49 = New DataColumn("C6VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal49)

            dcC6VarDimCod50 = New DataColumn("C6VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod50.MaxLength = 2
            MyBase.Columns.Add(dcC6VarDimCod50)

            dcC6VarDimVal50 = New DataColumn("C6VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC6VarDimVal50)

            ' Unique constraint named "Uqc760_356" on ChiavePadre, ChiaveCustom, ChiaveMov,
            ' Sys_ProcessId and Sys_UserNumber. The True argument also makes these columns the
            ' table's PrimaryKey, in this order, which Rows.Find in FindByKey requires. For
            ' example, rows keyed ("0001","001","0001",10,2) and ("0001","001","0001",10,3) can
            ' coexist because Sys_UserNumber differs. Adding another ("0001","001","0001",10,2)
            ' throws a ConstraintException while EnforceConstraints is True. The string parts
            ' compare according to the table's CaseSensitive setting.
            Constraints.Add(New UniqueConstraint("Uqc760_356", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

        ''' <summary>
        ''' Each *Column property returns its field unchanged. The row class goes through these
        ''' properties on every read and write, both to index the cell and to pass the column name,
        ''' so each property must stay paired with its own field.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Together with ChiaveCustomColumn and ChiaveMovColumn, this column forms the first three
        ''' entries of the table's PrimaryKey.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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

        Public ReadOnly Property C1DiCuiColumn() As DataColumn
            Get
                Return dcC1DiCui
            End Get
        End Property

        Public ReadOnly Property C1UtiliColumn() As DataColumn
            Get
                Return dcC1Utili
            End Get
        End Property

        Public ReadOnly Property C1PlusvColumn() As DataColumn
            Get
                Return dcC1Plusv
            End Get
        End Property

        Public ReadOnly Property C1Column() As DataColumn
            Get
                Return dcC1
            End Get
        End Property

        Public ReadOnly Property C2RetiColumn() As DataColumn
            Get
                Return dcC2Reti
            End Get
        End Property

        Public ReadOnly Property C2IperAmmColumn() As DataColumn
            Get
                Return dcC2IperAmm
            End Get
        End Property

        Public ReadOnly Property C2PatentBoxColumn() As DataColumn
            Get
                Return dcC2PatentBox
            End Get
        End Property

        Public ReadOnly Property C2Column() As DataColumn
            Get
                Return dcC2
            End Get
        End Property

        Public ReadOnly Property C3ManColumn() As DataColumn
            Get
                Return dcC3Man
            End Get
        End Property

        Public ReadOnly Property C3ReddImpColumn() As DataColumn
            Get
                Return dcC3ReddImp
            End Get
        End Property

        Public ReadOnly Property C3Column() As DataColumn
            Get
                Return dcC3
            End Get
        End Property

        Public ReadOnly Property C4Column() As DataColumn
            Get
                Return dcC4
            End Get
        End Property

        Public ReadOnly Property C5Column() As DataColumn
            Get
                Return dcC5
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod01Column() As DataColumn
            Get
                Return dcC6VarDimCod01
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal01Column() As DataColumn
            Get
                Return dcC6VarDimVal01
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod02Column() As DataColumn
            Get
                Return dcC6VarDimCod02
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal02Column() As DataColumn
            Get
                Return dcC6VarDimVal02
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod03Column() As DataColumn
            Get
                Return dcC6VarDimCod03
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal03Column() As DataColumn
            Get
                Return dcC6VarDimVal03
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod04Column() As DataColumn
            Get
                Return dcC6VarDimCod04
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal04Column() As DataColumn
            Get
                Return dcC6VarDimVal04
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod26Column() As DataColumn
            Get
                Return dcC6VarDimCod26
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal26Column() As DataColumn
            Get
                Return dcC6VarDimVal26
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod27Column() As DataColumn
            Get
                Return dcC6VarDimCod27
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal27Column() As DataColumn
            Get
                Return dcC6VarDimVal27
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod28Column() As DataColumn
            Get
                Return dcC6VarDimCod28
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal28Column() As DataColumn
            Get
                Return dcC6VarDimVal28
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod29Column() As DataColumn
            Get
                Return dcC6VarDimCod29
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal29Column() As DataColumn
            Get
                Return dcC6VarDimVal29
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod34Column() As DataColumn
            Get
                Return dcC6VarDimCod34
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal34Column() As DataColumn
            Get
                Return dcC6VarDimVal34
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod35Column() As DataColumn
            Get
                Return dcC6VarDimCod35
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal35Column() As DataColumn
            Get
                Return dcC6VarDimVal35
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod36Column() As DataColumn
            Get
                Return dcC6VarDimCod36
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal36Column() As DataColumn
            Get
                Return dcC6VarDimVal36
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod37Column() As DataColumn
            Get
                Return dcC6VarDimCod37
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal37Column() As DataColumn
            Get
                Return dcC6VarDimVal37
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod38Column() As DataColumn
            Get
                Return dcC6VarDimCod38
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal38Column() As DataColumn
            Get
                Return dcC6VarDimVal38
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod41Column() As DataColumn
            Get
                Return dcC6VarDimCod41
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal41Column() As DataColumn
            Get
                Return dcC6VarDimVal41
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod42Column() As DataColumn
            Get
                Return dcC6VarDimCod42
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal42Column() As DataColumn
            Get
                Return dcC6VarDimVal42
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod43Column() As DataColumn
            Get
                Return dcC6VarDimCod43
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal43Column() As DataColumn
            Get
                Return dcC6VarDimVal43
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod44Column() As DataColumn
            Get
                Return dcC6VarDimCod44
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal44Column() As DataColumn
            Get
                Return dcC6VarDimVal44
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod45Column() As DataColumn
            Get
                Return dcC6VarDimCod45
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal45Column() As DataColumn
            Get
                Return dcC6VarDimVal45
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod46Column() As DataColumn
            Get
                Return dcC6VarDimCod46
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal46Column() As DataColumn
            Get
                Return dcC6VarDimVal46
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod47Column() As DataColumn
            Get
                Return dcC6VarDimCod47
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal47Column() As DataColumn
            Get
                Return dcC6VarDimVal47
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod99Column() As DataColumn
            Get
                Return dcC6VarDimCod99
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal99Column() As DataColumn
            Get
                Return dcC6VarDimVal99
            End Get
        End Property

        ''' <summary>
        ''' Returns the standalone C6 column, not any of the C6VarDim pair columns that share the
        ''' prefix.
        ''' </summary>
        Public ReadOnly Property C6Column() As DataColumn
            Get
                Return dcC6
            End Get
        End Property

        Public ReadOnly Property C7Column() As DataColumn
            Get
                Return dcC7
            End Get
        End Property

        Public ReadOnly Property C8Column() As DataColumn
            Get
                Return dcC8
            End Get
        End Property

        Public ReadOnly Property C9PerdPienaColumn() As DataColumn
            Get
                Return dcC9PerdPiena
            End Get
        End Property

        Public ReadOnly Property C9DiCuiColumn() As DataColumn
            Get
                Return dcC9DiCui
            End Get
        End Property

        Public ReadOnly Property C9Column() As DataColumn
            Get
                Return dcC9
            End Get
        End Property

        Public ReadOnly Property C10Column() As DataColumn
            Get
                Return dcC10
            End Get
        End Property

        ''' <summary>
        ''' Returns the Int16 column; code that writes through this DataColumn directly must supply
        ''' values within the Int16 range.
        ''' </summary>
        Public ReadOnly Property C21_Art167Column() As DataColumn
            Get
                Return dcC21_Art167
            End Get
        End Property

        Public ReadOnly Property C21_CodIdEstColumn() As DataColumn
            Get
                Return dcC21_CodIdEst
            End Get
        End Property

        Public ReadOnly Property C21_CodEstColumn() As DataColumn
            Get
                Return dcC21_CodEst
            End Get
        End Property

        Public ReadOnly Property C21_Periodo5Column() As DataColumn
            Get
                Return dcC21_Periodo5
            End Get
        End Property

        Public ReadOnly Property C21_Periodo4Column() As DataColumn
            Get
                Return dcC21_Periodo4
            End Get
        End Property

        Public ReadOnly Property C21_Periodo3Column() As DataColumn
            Get
                Return dcC21_Periodo3
            End Get
        End Property

        Public ReadOnly Property C21_Periodo2Column() As DataColumn
            Get
                Return dcC21_Periodo2
            End Get
        End Property

        Public ReadOnly Property C21_Periodo1Column() As DataColumn
            Get
                Return dcC21_Periodo1
            End Get
        End Property

        Public ReadOnly Property C21_PerdNettaColumn() As DataColumn
            Get
                Return dcC21_PerdNetta
            End Get
        End Property

        Public ReadOnly Property C21_PerdNettaRicColumn() As DataColumn
            Get
                Return dcC21_PerdNettaRic
            End Get
        End Property

        Public ReadOnly Property C21_ReddImpColumn() As DataColumn
            Get
                Return dcC21_ReddImp
            End Get
        End Property

        Public ReadOnly Property C21_PerdNettaResColumn() As DataColumn
            Get
                Return dcC21_PerdNettaRes
            End Get
        End Property

        Public ReadOnly Property C21_PerdNettaResTrColumn() As DataColumn
            Get
                Return dcC21_PerdNettaResTr
            End Get
        End Property

        Public ReadOnly Property C21_CodFisColumn() As DataColumn
            Get
                Return dcC21_CodFis
            End Get
        End Property

        ''' <summary>
        ''' Exposes the auto-numbered column, so callers can read or change its AutoIncrementSeed
        ''' and AutoIncrementStep; a change affects the numbers given to rows added afterwards.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod48Column() As DataColumn
            Get
                Return dcC6VarDimCod48
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal48Column() As DataColumn
            Get
                Return dcC6VarDimVal48
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod49Column() As DataColumn
            Get
                Return dcC6VarDimCod49
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal49Column() As DataColumn
            Get
                Return dcC6VarDimVal49
            End Get
        End Property

        Public ReadOnly Property C6VarDimCod50Column() As DataColumn
            Get
                Return dcC6VarDimCod50
            End Get
        End Property

        Public ReadOnly Property C6VarDimVal50Column() As DataColumn
            Get
                Return dcC6VarDimVal50
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, so rows marked Deleted but not yet accepted are counted too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(i) returns the row at zero-based position i of Rows, so valid
        ''' indexes run from 0 to Count - 1 and anything else throws an IndexOutOfRangeException.
        ''' The cast holds because every row of this table is created by NewRowFromBuilder as a
        ''' _760_356Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_356Row
            Get
                Return CType(Me.Rows(index), _760_356Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema without rows. InitVars then rebinds the column fields
        ''' by name, so the clone's column properties, and therefore its rows' properties, use the
        ''' clone's own columns rather than columns created before copying.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_356DataTable = CType(MyBase.Clone, _760_356DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast always holds. The row is
        ''' detached: it is not in Rows, not counted and not found by FindByKey until it is passed
        ''' to Add_760_356Row, and its five key columns should be filled before that.
        ''' </summary>
        Public Function New_760_356Row() As _760_356Row
            Return CType(Me.NewRow, _760_356Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, the same as Delete followed by
        ''' AcceptChanges for that row, so no Deleted row remains for change tracking to report.
        ''' </summary>
        Public Sub Remove_760_356Row(row As _760_356Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the constraints when the row joins. A row with DBNull in a key column
        ''' throws a NoNullAllowedException, a repeat of an existing five-part key throws a
        ''' ConstraintException, and a row that already belongs to a table throws an
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_760_356Row(row As _760_356Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the untyped enumerator of Rows, so each item arrives as Object; a For Each loop
        ''' whose variable is declared as _760_356Row casts each one. Rows marked Deleted are
        ''' included, and the collection must not change while the loop runs.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overrides the row factory used by NewRow and the table's other row-creating operations,
        ''' so every row is a _760_356Row. The casts in Item, New_760_356Row and FindByKey rely on
        ''' this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_356Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable that its rows are _760_356Row, the type it uses when it builds row
        ''' arrays. It must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_356Row)
        End Function


        ''' <summary>
        ''' Looks a row up through the table's PrimaryKey, so the arguments must come in the
        ''' constraint's order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber.
        ''' For example, FindByKey("0001", "001", "0001", 10, 2) returns the row with exactly those
        ''' five values, or Nothing when no row has them. If the table has no primary key, Rows.Find
        ''' throws a MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_ProcessId As Int32, Sys_UserNumber As Int32) As _760_356Row
            ' The object array packs the five values in key order. The two Int32 parts compare as
            ' numbers and the three strings compare under the table's case setting.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_356Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one cell through the DataRowBase helpers, passing
    ''' the current cell value and the column name taken from the owning table's column properties.
    ''' Int64 columns get a writable property plus a read-only overload taking bolNegative; string,
    ''' Int16 and Int32 columns get only the writable one.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_356Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cast once at construction so that each property can reach the column
        ''' objects without casting Table again.
        ''' </summary>
        Private dt760_356 As _760_356DataTable

        ''' <summary>
        ''' Friend, so rows can only be constructed from inside this assembly; here the table's
        ''' NewRowFromBuilder is the caller. The base constructor attaches the row to its table,
        ''' which is why Table is already set, and the cast succeeds because that caller is a
        ''' _760_356DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_356 = CType(Table, _760_356DataTable)
        End Sub

        ''' <summary>
        ''' Pattern shared by every property. Me(column) reads the current cell value and hands it,
        ''' with the column name, to GetFieldString; the setter hands the current value, the new
        ''' value and the name to SetField, which performs the write. Reading Me(column) throws on a
        ''' row that is Deleted, and on a row whose table left the column field Nothing, so these
        ''' properties need a bound, non-deleted row.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_356.FLAGColumn), dt760_356.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.FLAGColumn), Value, dt760_356.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key column: the column keeps its 4-character limit on whatever is stored. Changing this
        ''' value on a row that is in the table re-checks the unique key, so taking over another
        ''' row's key values throws a ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_356.ChiavePadreColumn), dt760_356.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.ChiavePadreColumn), Value, dt760_356.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key part limited to 3 characters; like the other key parts, it may not be DBNull once
        ''' the row is in the table.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_356.ChiaveCustomColumn), dt760_356.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.ChiaveCustomColumn), Value, dt760_356.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key part, 4 characters; together with the two Sys_ key parts, it decides which row
        ''' FindByKey returns.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_356.ChiaveMovColumn), dt760_356.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.ChiaveMovColumn), Value, dt760_356.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 getter that always passes False as the flag, so row.C1DiCui gives the same value
        ''' as row.C1DiCui(False). The setter stores an Int64 through SetField.
        ''' </summary>
        Public Property C1DiCui() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1DiCuiColumn), dt760_356.C1DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C1DiCuiColumn), Value, dt760_356.C1DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload chosen by passing an argument, as in row.C1DiCui(True); it forwards
        ''' the caller's flag to GetFieldlong unchanged. No access modifier is written, so it is
        ''' Public like the plain property.
        ''' </summary>
        ReadOnly Property C1DiCui(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1DiCuiColumn), dt760_356.C1DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C1Utili, C1Plusv and C1 are separate Int64 cells with the same two getters; nothing in
        ''' this row derives one from another, so each must be set on its own.
        ''' </summary>
        Public Property C1Utili() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1UtiliColumn), dt760_356.C1UtiliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C1UtiliColumn), Value, dt760_356.C1UtiliColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C1Utili(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1UtiliColumn), dt760_356.C1UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C1Plusv() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1PlusvColumn), dt760_356.C1PlusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C1PlusvColumn), Value, dt760_356.C1PlusvColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C1Plusv(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1PlusvColumn), dt760_356.C1PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C1() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1Column), dt760_356.C1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C1Column), Value, dt760_356.C1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C1Column), dt760_356.C1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C2Reti, C2IperAmm, C2PatentBox and C2 are likewise four independent Int64 cells, each
        ''' with a writable property and a flag overload.
        ''' </summary>
        Public Property C2Reti() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2RetiColumn), dt760_356.C2RetiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C2RetiColumn), Value, dt760_356.C2RetiColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C2Reti(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2RetiColumn), dt760_356.C2RetiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C2IperAmm() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2IperAmmColumn), dt760_356.C2IperAmmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C2IperAmmColumn), Value, dt760_356.C2IperAmmColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C2IperAmm(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2IperAmmColumn), dt760_356.C2IperAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C2PatentBox() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2PatentBoxColumn), dt760_356.C2PatentBoxColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C2PatentBoxColumn), Value, dt760_356.C2PatentBoxColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C2PatentBox(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2PatentBoxColumn), dt760_356.C2PatentBoxColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C2() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2Column), dt760_356.C2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C2Column), Value, dt760_356.C2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C2Column), dt760_356.C2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3Man() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3ManColumn), dt760_356.C3ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C3ManColumn), Value, dt760_356.C3ManColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C3Man(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3ManColumn), dt760_356.C3ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3ReddImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3ReddImpColumn), dt760_356.C3ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C3ReddImpColumn), Value, dt760_356.C3ReddImpColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C3ReddImp(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3ReddImpColumn), dt760_356.C3ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C3 is stored apart from C3Man and C3ReddImp; reading one never consults the others.
        ''' </summary>
        Public Property C3() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3Column), dt760_356.C3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C3Column), Value, dt760_356.C3Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C3Column), dt760_356.C3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C4Column), dt760_356.C4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C4Column), Value, dt760_356.C4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C4Column), dt760_356.C4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C5() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C5Column), dt760_356.C5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C5Column), Value, dt760_356.C5Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C5(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C5Column), dt760_356.C5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code part of pair 01: a string property read through GetFieldString, without a flag
        ''' overload; a value longer than 2 characters does not fit the column.
        ''' </summary>
        Public Property C6VarDimCod01() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod01Column), dt760_356.C6VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod01Column), Value, dt760_356.C6VarDimCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value part of pair 01: an Int64 with the usual flag overload. The code and value of a
        ''' pair are separate cells, and this class keeps no link between them.
        ''' </summary>
        Public Property C6VarDimVal01() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal01Column), dt760_356.C6VarDimVal01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal01Column), Value, dt760_356.C6VarDimVal01Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal01(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal01Column), dt760_356.C6VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod02() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod02Column), dt760_356.C6VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod02Column), Value, dt760_356.C6VarDimCod02Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal02() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal02Column), dt760_356.C6VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal02Column), Value, dt760_356.C6VarDimVal02Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal02(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal02Column), dt760_356.C6VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod03() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod03Column), dt760_356.C6VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod03Column), Value, dt760_356.C6VarDimCod03Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal03() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal03Column), dt760_356.C6VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal03Column), Value, dt760_356.C6VarDimVal03Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal03(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal03Column), dt760_356.C6VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod04() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod04Column), dt760_356.C6VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod04Column), Value, dt760_356.C6VarDimCod04Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal04() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal04Column), dt760_356.C6VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal04Column), Value, dt760_356.C6VarDimVal04Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal04(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal04Column), dt760_356.C6VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod26() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod26Column), dt760_356.C6VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod26Column), Value, dt760_356.C6VarDimCod26Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal26() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal26Column), dt760_356.C6VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal26Column), Value, dt760_356.C6VarDimVal26Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal26(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal26Column), dt760_356.C6VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod27() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod27Column), dt760_356.C6VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod27Column), Value, dt760_356.C6VarDimCod27Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal27() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal27Column), dt760_356.C6VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal27Column), Value, dt760_356.C6VarDimVal27Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal27(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal27Column), dt760_356.C6VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod28() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod28Column), dt760_356.C6VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod28Column), Value, dt760_356.C6VarDimCod28Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal28() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal28Column), dt760_356.C6VarDimVal28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal28Column), Value, dt760_356.C6VarDimVal28Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal28(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal28Column), dt760_356.C6VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod29() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod29Column), dt760_356.C6VarDimCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod29Column), Value, dt760_356.C6VarDimCod29Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal29() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal29Column), dt760_356.C6VarDimVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal29Column), Value, dt760_356.C6VarDimVal29Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal29(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal29Column), dt760_356.C6VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler01 is exposed like any code column, as a string property of at most 2 characters.
        ''' </summary>
        Public Property Filler01() As String
            Get
                Return GetFieldString(Me(dt760_356.Filler01Column), dt760_356.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.Filler01Column), Value, dt760_356.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler02 is an Int64, so it also gets the bolNegative overload below.
        ''' </summary>
        Public Property Filler02() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.Filler02Column), dt760_356.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.Filler02Column), Value, dt760_356.Filler02Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Filler02(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.Filler02Column), dt760_356.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod34() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod34Column), dt760_356.C6VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod34Column), Value, dt760_356.C6VarDimCod34Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal34() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal34Column), dt760_356.C6VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal34Column), Value, dt760_356.C6VarDimVal34Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal34(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal34Column), dt760_356.C6VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod35() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod35Column), dt760_356.C6VarDimCod35Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod35Column), Value, dt760_356.C6VarDimCod35Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal35() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal35Column), dt760_356.C6VarDimVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal35Column), Value, dt760_356.C6VarDimVal35Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal35(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal35Column), dt760_356.C6VarDimVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod36() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod36Column), dt760_356.C6VarDimCod36Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod36Column), Value, dt760_356.C6VarDimCod36Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal36() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal36Column), dt760_356.C6VarDimVal36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal36Column), Value, dt760_356.C6VarDimVal36Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal36(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal36Column), dt760_356.C6VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod37() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod37Column), dt760_356.C6VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod37Column), Value, dt760_356.C6VarDimCod37Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal37() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal37Column), dt760_356.C6VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal37Column), Value, dt760_356.C6VarDimVal37Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal37(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal37Column), dt760_356.C6VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod38() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod38Column), dt760_356.C6VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod38Column), Value, dt760_356.C6VarDimCod38Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal38() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal38Column), dt760_356.C6VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal38Column), Value, dt760_356.C6VarDimVal38Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal38(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal38Column), dt760_356.C6VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod41() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod41Column), dt760_356.C6VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod41Column), Value, dt760_356.C6VarDimCod41Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal41() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal41Column), dt760_356.C6VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal41Column), Value, dt760_356.C6VarDimVal41Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal41(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal41Column), dt760_356.C6VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod42() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod42Column), dt760_356.C6VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod42Column), Value, dt760_356.C6VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal42() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal42Column), dt760_356.C6VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal42Column), Value, dt760_356.C6VarDimVal42Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal42(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal42Column), dt760_356.C6VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod43() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod43Column), dt760_356.C6VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod43Column), Value, dt760_356.C6VarDimCod43Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal43() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal43Column), dt760_356.C6VarDimVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal43Column), Value, dt760_356.C6VarDimVal43Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal43(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal43Column), dt760_356.C6VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod44() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod44Column), dt760_356.C6VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod44Column), Value, dt760_356.C6VarDimCod44Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal44() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal44Column), dt760_356.C6VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal44Column), Value, dt760_356.C6VarDimVal44Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal44(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal44Column), dt760_356.C6VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod45() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod45Column), dt760_356.C6VarDimCod45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod45Column), Value, dt760_356.C6VarDimCod45Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal45() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal45Column), dt760_356.C6VarDimVal45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal45Column), Value, dt760_356.C6VarDimVal45Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal45(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal45Column), dt760_356.C6VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod46() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod46Column), dt760_356.C6VarDimCod46Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod46Column), Value, dt760_356.C6VarDimCod46Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal46() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal46Column), dt760_356.C6VarDimVal46Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal46Column), Value, dt760_356.C6VarDimVal46Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal46(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal46Column), dt760_356.C6VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod47() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod47Column), dt760_356.C6VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod47Column), Value, dt760_356.C6VarDimCod47Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal47() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal47Column), dt760_356.C6VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal47Column), Value, dt760_356.C6VarDimVal47Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal47(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal47Column), dt760_356.C6VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 99 has the same two properties as the other pairs; its place in the column order is
        ''' just before C6.
        ''' </summary>
        Public Property C6VarDimCod99() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod99Column), dt760_356.C6VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod99Column), Value, dt760_356.C6VarDimCod99Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal99() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal99Column), dt760_356.C6VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal99Column), Value, dt760_356.C6VarDimVal99Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal99(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal99Column), dt760_356.C6VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads the standalone C6 column added after pair 99; the C6VarDim properties above read
        ''' other, independent cells.
        ''' </summary>
        Public Property C6() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6Column), dt760_356.C6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6Column), Value, dt760_356.C6Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6Column), dt760_356.C6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C7() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C7Column), dt760_356.C7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C7Column), Value, dt760_356.C7Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C7(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C7Column), dt760_356.C7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C8() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C8Column), dt760_356.C8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C8Column), Value, dt760_356.C8Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C8(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C8Column), dt760_356.C8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C9PerdPiena, C9DiCui and C9 are three separate Int64 cells; nothing here derives one
        ''' from the others.
        ''' </summary>
        Public Property C9PerdPiena() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9PerdPienaColumn), dt760_356.C9PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C9PerdPienaColumn), Value, dt760_356.C9PerdPienaColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C9PerdPiena(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9PerdPienaColumn), dt760_356.C9PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C9DiCui() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9DiCuiColumn), dt760_356.C9DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C9DiCuiColumn), Value, dt760_356.C9DiCuiColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C9DiCui(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9DiCuiColumn), dt760_356.C9DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C9() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9Column), dt760_356.C9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C9Column), Value, dt760_356.C9Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C9(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C9Column), dt760_356.C9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C10() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C10Column), dt760_356.C10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C10Column), Value, dt760_356.C10Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C10(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C10Column), dt760_356.C10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads through GetFieldShort and has no flag overload. The setter takes an Int16, so
        ''' values outside -32768 to 32767 cannot be passed through this property.
        ''' </summary>
        Public Property C21_Art167() As Int16
            Get
                Return GetFieldShort(Me(dt760_356.C21_Art167Column), dt760_356.C21_Art167Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_356.C21_Art167Column), Value, dt760_356.C21_Art167Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String of at most 20 characters; C21_CodEst below allows 3.
        ''' </summary>
        Public Property C21_CodIdEst() As String
            Get
                Return GetFieldString(Me(dt760_356.C21_CodIdEstColumn), dt760_356.C21_CodIdEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C21_CodIdEstColumn), Value, dt760_356.C21_CodIdEstColumn.ColumnName)
            End Set
        End Property

        Public Property C21_CodEst() As String
            Get
                Return GetFieldString(Me(dt760_356.C21_CodEstColumn), dt760_356.C21_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C21_CodEstColumn), Value, dt760_356.C21_CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Periodo5 down to Periodo1 each have their own Int64 getter pair, in the same order as
        ''' their ordinals.
        ''' </summary>
        Public Property C21_Periodo5() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo5Column), dt760_356.C21_Periodo5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_Periodo5Column), Value, dt760_356.C21_Periodo5Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_Periodo5(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo5Column), dt760_356.C21_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_Periodo4() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo4Column), dt760_356.C21_Periodo4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_Periodo4Column), Value, dt760_356.C21_Periodo4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_Periodo4(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo4Column), dt760_356.C21_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_Periodo3() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo3Column), dt760_356.C21_Periodo3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_Periodo3Column), Value, dt760_356.C21_Periodo3Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_Periodo3(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo3Column), dt760_356.C21_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_Periodo2() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo2Column), dt760_356.C21_Periodo2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_Periodo2Column), Value, dt760_356.C21_Periodo2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_Periodo2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo2Column), dt760_356.C21_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_Periodo1() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo1Column), dt760_356.C21_Periodo1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_Periodo1Column), Value, dt760_356.C21_Periodo1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_Periodo1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_Periodo1Column), dt760_356.C21_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Five further Int64 columns of the C21 group follow: PerdNetta, PerdNettaRic, ReddImp,
        ''' PerdNettaRes and PerdNettaResTr. Each is an independent cell with the usual getter pair.
        ''' </summary>
        Public Property C21_PerdNetta() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaColumn), dt760_356.C21_PerdNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_PerdNettaColumn), Value, dt760_356.C21_PerdNettaColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_PerdNetta(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaColumn), dt760_356.C21_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_PerdNettaRic() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaRicColumn), dt760_356.C21_PerdNettaRicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_PerdNettaRicColumn), Value, dt760_356.C21_PerdNettaRicColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_PerdNettaRic(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaRicColumn), dt760_356.C21_PerdNettaRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_ReddImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_ReddImpColumn), dt760_356.C21_ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_ReddImpColumn), Value, dt760_356.C21_ReddImpColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_ReddImp(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_ReddImpColumn), dt760_356.C21_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_PerdNettaRes() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaResColumn), dt760_356.C21_PerdNettaResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_PerdNettaResColumn), Value, dt760_356.C21_PerdNettaResColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_PerdNettaRes(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaResColumn), dt760_356.C21_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C21_PerdNettaResTr() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaResTrColumn), dt760_356.C21_PerdNettaResTrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C21_PerdNettaResTrColumn), Value, dt760_356.C21_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property C21_PerdNettaResTr(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C21_PerdNettaResTrColumn), dt760_356.C21_PerdNettaResTrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Holds at most 16 characters and, like every string property here, has no flag overload.
        ''' </summary>
        Public Property C21_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_356.C21_CodFisColumn), dt760_356.C21_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C21_CodFisColumn), Value, dt760_356.C21_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int32 read through GetFieldInt. The setter can overwrite the number the column assigned
        ''' automatically, and the table does not check that value for duplicates.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_356.Sys_IdentityColumn), dt760_356.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_356.Sys_IdentityColumn), Value, dt760_356.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fourth key part: setting it on a row already in the table re-checks the unique key
        ''' against the other rows.
        ''' </summary>
        Public Property Sys_ProcessId() As Int32
            Get
                Return GetFieldInt(Me(dt760_356.Sys_ProcessIdColumn), dt760_356.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_356.Sys_ProcessIdColumn), Value, dt760_356.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last key part; FindByKey takes it as its final argument.
        ''' </summary>
        Public Property Sys_UserNumber() As Int32
            Get
                Return GetFieldInt(Me(dt760_356.Sys_UserNumberColumn), dt760_356.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_356.Sys_UserNumberColumn), Value, dt760_356.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pair 48 has the standard code and value properties; pairs 48 to 50 close the row class,
        ''' matching their place at the end of the column order.
        ''' </summary>
        Public Property C6VarDimCod48() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod48Column), dt760_356.C6VarDimCod48Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod48Column), Value, dt760_356.C6VarDimCod48Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal48() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal48Column), dt760_356.C6VarDimVal48Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal48Column), Value, dt760_356.C6VarDimVal48Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal48(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal48Column), dt760_356.C6VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod49() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod49Column), dt760_356.C6VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod49Column), Value, dt760_356.C6VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal49() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal49Column), dt760_356.C6VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal49Column), Value, dt760_356.C6VarDimVal49Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal49(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal49Column), dt760_356.C6VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod50() As String
            Get
                Return GetFieldString(Me(dt760_356.C6VarDimCod50Column), dt760_356.C6VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_356.C6VarDimCod50Column), Value, dt760_356.C6VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal50() As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal50Column), dt760_356.C6VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_356.C6VarDimVal50Column), Value, dt760_356.C6VarDimVal50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flag overload. A new Int64 column would need a field, an InitVars line, an
        ''' InitClass block, a Column property and both row properties, as this pair has.
        ''' </summary>
        ReadOnly Property C6VarDimVal50(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_356.C6VarDimVal50Column), dt760_356.C6VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
