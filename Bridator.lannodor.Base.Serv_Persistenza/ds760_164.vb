Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding one table, "760_164", keyed by parent key, custom key and archive number.
''' When deserialized, bridator structure comes from the serialized schema rather than from code.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_164
    Inherits DataSetBase

    ''' <summary>
    ''' Nothing when a deserialized schema lacked table "760_164". Otherwise, it refers to the table
    ''' in this data set's Tables collection.
    ''' </summary>
    Private dt760_164 As _760_164DataTable


    ''' <summary>
    ''' Used for a fresh, empty data set. InitClass creates the typed table and stores it in
    ''' dt760_164 directly, so no InitVars pass is needed here. The deserializing and cloning paths
    ''' differ: there the table already exists and must be found by name. The table's own
    ''' parameterless constructor fills its column fields in the same direct way. As a result, every
    ''' Column accessor is bound as soon as this constructor returns, before any row exists.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub


    ''' <summary>
    ''' Deserializing constructor. The table structure is rebuilt from the "XmlSchema" entry before
    ''' any row data is read. Rows read into a table whose columns do not exist yet could not be
    ''' placed.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        'Ridefinisco il new per ripristinare la struttura delle tabelle con l'xmlSchema
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' The path is chosen only by whether the stored string is Nothing, since CStr leaves a
        ' Nothing value as Nothing. Any other string takes the schema path, even a valid schema
        ' that declares no tables. In that case no typed table is added, the Merge brings nothing,
        ' and dt760_164 stays Nothing after InitVars.
        If Not strSchema Is Nothing Then

            ' A scratch data set that exists only to parse the schema. It never receives rows and
            ' is not kept once the constructor ends. Its tables serve only as the structure source
            ' for the typed table's name and for the Merge that follows.
            Dim ds As New DataSet
            ' ReadXmlSchema reads structure only: tables, columns, constraints and relations,
            ' never rows. The string is wrapped in a StringReader and an XmlTextReader so it can
            ' be parsed in memory without a file. A malformed schema string throws at this point,
            ' before anything has been added to this data set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named "760_164", no typed table is added. InitVars then
            ' leaves dt760_164 as Nothing, and the _760_164 property returns Nothing for this
            ' instance.
            If Not ds.Tables("760_164") Is Nothing Then
                ' The table is built with the New(table) constructor, which copies only the table
                ' name and skips InitClass. Bridator columns come solely from the Merge that follows,
                ' so they match the serialized schema rather than the ones hard-coded in
                ' InitClass.
                Me.Tables.Add(New _760_164DataTable(ds.Tables("760_164")))
            End If
            ' DataSetName and EnforceConstraints take whatever values the schema parse left on the
            ' scratch set, not the values InitClass would assign. Nothing changes them between
            ' here and the final GetSerializationData call. The rows are therefore loaded under
            ' the constraint setting that came with the schema.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema's columns into the typed table
            ' added above, because the two tables share a name. It also adds as plain DataTables
            ' any other tables the schema holds. The merge source has no rows, so only structure
            ' arrives here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge. Before it, the typed table has no columns, and every
            ' column field would be bound to Nothing.
            InitVars()

        Else
            ' With no schema entry, the structure is built from code exactly as in the default
            ' constructor, and the data is still loaded below.
            InitClass()
        End If

        ' Row data is loaded last, through the base DataSet method, into the structure rebuilt
        ' above. Moving this call earlier would load rows before the typed table and bridator columns
        ' exist.
        GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Binds the typed table field to the table named "760_164", then lets that table bind bridator
    ''' column fields. Used after a schema merge or a clone, when the table was not built by
    ''' InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup is by name only. Tables.Item returns Nothing when no table has that name, and
        ' CType passes Nothing through, which the check below relies on. A table found under that
        ' name must be the typed class for the cast to succeed. In the deserializing path this
        ' holds because the typed table is added before the Merge, so the Merge fills that table
        ' rather than adding a plain one of the same name.
        dt760_164 = CType(Me.Tables.Item("760_164"), _760_164DataTable)
        ' Guarding on Nothing keeps a data set without the table usable as a data set. Only code
        ' that reaches through the _760_164 property has to handle the missing table.
        If Not dt760_164 Is Nothing Then
            ' Delegating to the table keeps the list of column names in one place. The data set
            ' only locates its table, and the table locates its own columns.
            dt760_164.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the data set from code: one typed table, with constraints enforced, so the primary
    ''' key is checked on every row add.
    ''' </summary>
    Private Sub InitClass()
        ' InitClass runs from the default constructor, and from the deserializing constructor when
        ' no schema string is stored. The name set here is the root name written into any schema
        ' this instance later produces. The deserializing constructor recovers it from there
        ' through ds.DataSetName.
        Me.DataSetName = "ds760_164"
        Me.EnforceConstraints = True
        ' The table is built by its parameterless Friend constructor, which creates all columns
        ' and the primary key. It is stored in dt760_164 before being added, so the property is
        ' bound without any name lookup.
        dt760_164 = New _760_164DataTable
        ' Once added, the table belongs to this data set. Its unique constraint is then checked
        ' according to this data set's EnforceConstraints, which was set to True just above.
        Me.Tables.Add(dt760_164)

    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization. The
    ''' structure travels as the XmlSchema entry read by the deserializing constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Relations are left out of property-based serialization for the same reason as Tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches on the exact runtime type, so a subclass of objtype does not match. The first
    ''' matching table is returned, and Nothing is returned when none matches. objtype must derive
    ''' from DataTableBase, or the cast of a match fails.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' tab is declared as a plain DataTable because the Tables collection is untyped. Only a
        ' table whose runtime type matches exactly is cast to DataTableBase.
        Dim tab As System.Data.DataTable
        For Each tab In Me.Tables
            ' Is compares the two Type objects by identity. Example: with only the typed table
            ' present, passing GetType(ds760_164._760_164DataTable) returns that table. Passing
            ' GetType(DataTableBase) returns Nothing, even though the typed table derives from it.
            ' A plain DataTable added by a schema merge never matches a DataTableBase subtype.
            If tab.GetType Is objtype Then
                Return CType(tab, DataTableBase)
            End If
        Next
        ' Reached when the loop finds no exact match. That includes an empty Tables collection,
        ' and a data set whose only tables are plain ones brought in by a merge.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns Nothing when the instance was deserialized from a schema lacking table "760_164".
    ''' </summary>
    Public ReadOnly Property _760_164() As _760_164DataTable
        Get
            ' The field is returned as it stands, with no lookup. It reflects the last InitClass
            ' or InitVars call, so a table added to or removed from Tables by other means
            ' afterwards is not picked up until InitVars runs again.
            Return dt760_164
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure without data. InitVars then points the clone's table field
    ''' at bridator own table, so it does not keep referring to this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast relies on the base Clone producing an instance of this same class. The clone
        ' carries the structure of every table in this instance, including any extra plain tables,
        ' but none of the rows.
        Dim cln As ds760_164 = CType(MyBase.Clone, ds760_164)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table for section 760_164. Column fields are bound either by InitClass or, after a
    ''' schema merge or clone, by InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_164DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field below holds one column of this table and backs the Column property of the
        ''' same stem. InitClass and InitVars assign these fields and must list the same names. The
        ''' row class reads and writes every value through these fields, by way of the Column
        ''' properties, never by a literal column name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_L As DataColumn
        Private dcL1Tipo As DataColumn
        Private dcL1Uti As DataColumn
        Private dcL1UtiDiCui As DataColumn
        Private dcL1Red As DataColumn
        Private dcL1BTipo As DataColumn
        Private dcL1BUti As DataColumn
        Private dcL1BUtiDiCui As DataColumn
        Private dcL1BRed As DataColumn
        Private dcL1CTipo As DataColumn
        Private dcL1CUti As DataColumn
        Private dcL1CUtiDiCui As DataColumn
        Private dcL1CRed As DataColumn
        Private dcL1DTipo As DataColumn
        Private dcL1DUti As DataColumn
        Private dcL1DUtiDiCui As DataColumn
        Private dcL1DRed As DataColumn
        Private dcL2Tipo As DataColumn
        Private dcL2Red As DataColumn
        Private dcL2Rit As DataColumn
        Private dcL2BTipo As DataColumn
        Private dcL2BRed As DataColumn
        Private dcL2BRit As DataColumn
        Private dcL2CTipo As DataColumn
        Private dcL2CRed As DataColumn
        Private dcL2CRit As DataColumn
        Private dcL2DTipo As DataColumn
        Private dcL2DRed As DataColumn
        Private dcL2DRit As DataColumn
        Private dcL2ETipo As DataColumn
        Private dcL2ERed As DataColumn
        Private dcL2ERit As DataColumn
        Private dcL2FTipo As DataColumn
        Private dcL2FRed As DataColumn
        Private dcL2FRit As DataColumn
        Private dcL2GTipo As DataColumn
        Private dcL2GRed As DataColumn
        Private dcL2GRit As DataColumn
        Private dcL2HTipo As DataColumn
        Private dcL2HRed As DataColumn
        Private dcL2HRit As DataColumn
        Private dcL2ITipo As DataColumn
        Private dcL2IRed As DataColumn
        Private dcL2IRit As DataColumn
        Private dcL2JTipo As DataColumn
        Private dcL2JRed As DataColumn
        Private dcL2JRit As DataColumn
        Private dcL2KTipo As DataColumn
        Private dcL2KRed As DataColumn
        Private dcL2KRit As DataColumn
        Private dcL3TotRed As DataColumn
        Private dcL3TotRit As DataColumn
        Private dcNumMod_IB As DataColumn
        Private dcL4Redd As DataColumn
        Private dcL4Fondi As DataColumn
        Private dcL4FondiTrust As DataColumn
        Private dcL4CredEstero As DataColumn
        Private dcL4Rit As DataColumn
        Private dcL4EccImp As DataColumn
        Private dcL4AltriCred As DataColumn
        Private dcL4AccVers As DataColumn
        Private dcL4ImpEst As DataColumn
        Private dcL4ImpEstTrust As DataColumn
        Private dcL4RecImpSos As DataColumn
        Private dcL4RecImpSosTrust As DataColumn
        Private dcL5Red As DataColumn
        Private dcL5Spe As DataColumn
        Private dcL6Red As DataColumn
        Private dcL6Spe As DataColumn
        Private dcL7Red As DataColumn
        Private dcL8Red As DataColumn
        Private dcL9Red As DataColumn
        Private dcL9Spe As DataColumn
        Private dcL10Red As DataColumn
        Private dcL10Spe As DataColumn
        Private dcL11Red As DataColumn
        Private dcL11Spe As DataColumn
        Private dcL12Red As DataColumn
        Private dcL12Spe As DataColumn
        Private dcL13Red As DataColumn
        Private dcL13Spe As DataColumn
        Private dcL14Red As DataColumn
        Private dcL14Spe As DataColumn
        Private dcL15Red As DataColumn
        Private dcL16Red As DataColumn
        Private dcProvenienza As DataColumn
        Private dcForzaDati As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set from code, then applies the same five table settings as the
        ''' schema-based constructor. Both constructors must be kept in step.
        ''' </summary>
        Friend Sub New()
            ' The base constructor receives the table name. ds760_164.InitVars and the
            ' deserializing constructor look the table up by this exact name. Changing it here
            ' without changing those lookups would leave the data set's typed table field unbound.
            MyBase.New("760_164")
            ' Columns and the primary key are created before the base settings below are assigned.
            ' After this call every column field is bound, because InitClass assigns each field as
            ' it creates the column.
            InitClass()
            ' The five assignments here set properties declared in the base table class, and their
            ' use is not visible in this class. They are fixed literals rather than values derived
            ' from the table, and the schema constructor repeats the same literals.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only when rebuilding from a serialized schema. It takes just the table name and
        ''' adds no columns, which the caller's Merge supplies. The five settings below must stay
        ''' identical to those in the default constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only TableName is read from the argument. Its columns, constraints and rows are
            ' ignored. The Merge in the data set's deserializing constructor supplies the columns
            ' later, and InitVars binds the fields after that. Until then, every column field of
            ' this table is Nothing and every row property would fail.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Rebinds every column field by name to the columns actually present in the table. A name
        ''' missing from the table leaves bridator field Nothing, and the row property that uses it then
        ''' fails when read or written. Any column added to InitClass needs a matching line here.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an absent name, so a missing column never throws
            ' here. The failure is deferred to the first use of the matching accessor. Every field
            ' declared above needs a line in this list. A field without one is left as it was
            ' before the call.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_L = Me.Columns("Calc_L")
            ' The L1 block and its B, C and D variants each bind four fields: a code, two amounts
            ' and a third amount, in the same order as in InitClass. Comparing the two lists side
            ' by side is the quickest way to spot a misspelled name.
            dcL1Tipo = Me.Columns("L1Tipo")
            dcL1Uti = Me.Columns("L1Uti")
            dcL1UtiDiCui = Me.Columns("L1UtiDiCui")
            dcL1Red = Me.Columns("L1Red")
            dcL1BTipo = Me.Columns("L1BTipo")
            dcL1BUti = Me.Columns("L1BUti")
            dcL1BUtiDiCui = Me.Columns("L1BUtiDiCui")
            dcL1BRed = Me.Columns("L1BRed")
            dcL1CTipo = Me.Columns("L1CTipo")
            dcL1CUti = Me.Columns("L1CUti")
            dcL1CUtiDiCui = Me.Columns("L1CUtiDiCui")
            dcL1CRed = Me.Columns("L1CRed")
            dcL1DTipo = Me.Columns("L1DTipo")
            dcL1DUti = Me.Columns("L1DUti")
            dcL1DUtiDiCui = Me.Columns("L1DUtiDiCui")
            dcL1DRed = Me.Columns("L1DRed")
            ' The L2 block and its lettered variants B to K bind three fields each: Tipo, Red and
            ' Rit. That makes eleven groups and thirty-three lookups.
            dcL2Tipo = Me.Columns("L2Tipo")
            dcL2Red = Me.Columns("L2Red")
            dcL2Rit = Me.Columns("L2Rit")
            dcL2BTipo = Me.Columns("L2BTipo")
            dcL2BRed = Me.Columns("L2BRed")
            dcL2BRit = Me.Columns("L2BRit")
            dcL2CTipo = Me.Columns("L2CTipo")
            dcL2CRed = Me.Columns("L2CRed")
            dcL2CRit = Me.Columns("L2CRit")
            dcL2DTipo = Me.Columns("L2DTipo")
            dcL2DRed = Me.Columns("L2DRed")
            dcL2DRit = Me.Columns("L2DRit")
            dcL2ETipo = Me.Columns("L2ETipo")
            dcL2ERed = Me.Columns("L2ERed")
            dcL2ERit = Me.Columns("L2ERit")
            dcL2FTipo = Me.Columns("L2FTipo")
            dcL2FRed = Me.Columns("L2FRed")
            dcL2FRit = Me.Columns("L2FRit")
            dcL2GTipo = Me.Columns("L2GTipo")
            dcL2GRed = Me.Columns("L2GRed")
            dcL2GRit = Me.Columns("L2GRit")
            dcL2HTipo = Me.Columns("L2HTipo")
            dcL2HRed = Me.Columns("L2HRed")
            dcL2HRit = Me.Columns("L2HRit")
            dcL2ITipo = Me.Columns("L2ITipo")
            dcL2IRed = Me.Columns("L2IRed")
            dcL2IRit = Me.Columns("L2IRit")
            dcL2JTipo = Me.Columns("L2JTipo")
            dcL2JRed = Me.Columns("L2JRed")
            dcL2JRit = Me.Columns("L2JRit")
            dcL2KTipo = Me.Columns("L2KTipo")
            dcL2KRed = Me.Columns("L2KRed")
            dcL2KRit = Me.Columns("L2KRit")
            ' The L3 totals, NumMod_IB and the twelve L4 amounts follow. L4Redd is spelled with a
            ' double d here, exactly as in InitClass, and the two must stay spelled the same.
            dcL3TotRed = Me.Columns("L3TotRed")
            dcL3TotRit = Me.Columns("L3TotRit")
            dcNumMod_IB = Me.Columns("NumMod_IB")
            dcL4Redd = Me.Columns("L4Redd")
            dcL4Fondi = Me.Columns("L4Fondi")
            dcL4FondiTrust = Me.Columns("L4FondiTrust")
            dcL4CredEstero = Me.Columns("L4CredEstero")
            dcL4Rit = Me.Columns("L4Rit")
            dcL4EccImp = Me.Columns("L4EccImp")
            dcL4AltriCred = Me.Columns("L4AltriCred")
            dcL4AccVers = Me.Columns("L4AccVers")
            dcL4ImpEst = Me.Columns("L4ImpEst")
            dcL4ImpEstTrust = Me.Columns("L4ImpEstTrust")
            dcL4RecImpSos = Me.Columns("L4RecImpSos")
            dcL4RecImpSosTrust = Me.Columns("L4RecImpSosTrust")
            ' The L5 to L16 lookups follow the pairing set up in InitClass. A missing Spe lookup
            ' for L7, L8, L15 or L16 is correct, because those numbers have no Spe column.
            dcL5Red = Me.Columns("L5Red")
            dcL5Spe = Me.Columns("L5Spe")
            dcL6Red = Me.Columns("L6Red")
            dcL6Spe = Me.Columns("L6Spe")
            dcL7Red = Me.Columns("L7Red")
            dcL8Red = Me.Columns("L8Red")
            dcL9Red = Me.Columns("L9Red")
            dcL9Spe = Me.Columns("L9Spe")
            dcL10Red = Me.Columns("L10Red")
            dcL10Spe = Me.Columns("L10Spe")
            dcL11Red = Me.Columns("L11Red")
            dcL11Spe = Me.Columns("L11Spe")
            dcL12Red = Me.Columns("L12Red")
            dcL12Spe = Me.Columns("L12Spe")
            dcL13Red = Me.Columns("L13Red")
            dcL13Spe = Me.Columns("L13Spe")
            dcL14Red = Me.Columns("L14Red")
            dcL14Spe = Me.Columns("L14Spe")
            dcL15Red = Me.Columns("L15Red")
            dcL16Red = Me.Columns("L16Red")
            dcProvenienza = Me.Columns("Provenienza")
            dcForzaDati = Me.Columns("ForzaDati")
            ' The three system columns. If a deserialized schema had dropped any of them, the
            ' corresponding field would be Nothing. The key and non-null rules would then follow
            ' that schema, not InitClass.
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines every column and the key constraint when the table is built from code. Column
        ''' names here must match the names looked up in InitVars, or the fields lose their binding
        ''' after deserialization or cloning.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG, FlagEdit and ForzaDati each hold a single character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFLAG.MaxLength = 1 : Me.Columns.Add(dcFLAG)
            ' String columns with a MaxLength reject a longer value with an exception when it is
            ' assigned. DatVar takes at most 6 characters and OraVar at most 4.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcDatVar.MaxLength = 6 : Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcOraVar.MaxLength = 4 : Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFlagEdit.MaxLength = 1 : Me.Columns.Add(dcFlagEdit)
            ' ChiavePadre holds at most 4 characters. The "PK" extended property marks it for code
            ' reading column metadata. Together with ChiaveCustom and Sys_NumArc it forms the
            ' primary key defined at the end of this method.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadre.MaxLength = 4 : dcChiavePadre.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiavePadre)
            ' ChiaveCustom holds at most 3 characters and carries the same "PK" extended property
            ' as ChiavePadre.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiaveCustom.MaxLength = 3 : dcChiaveCustom.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiaveCustom)
            ' Calc_L is an Int16 column with no default. A new row holds DBNull here until a value
            ' is assigned. The row setter lets only 0 and 1 through, but the column itself accepts
            ' any Int16, for example when rows arrive through serialized data.
            dcCalc_L = New DataColumn("Calc_L", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCalc_L)
            ' Coded choices are stored as Int16. Their allowed values are checked only in the row
            ' setters, not by the column itself.
            dcL1Tipo = New DataColumn("L1Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1Tipo)
            ' Amounts are stored as Int64, so no fractional part is kept, and whole values well
            ' beyond the Int32 range fit.
            dcL1Uti = New DataColumn("L1Uti", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1Uti)
            ' Every column definition here follows one pattern: name, CLR type, no expression,
            ' Element mapping, then Add. Element mapping makes the column an XML child element
            ' when the data set is written as XML. The order of the Add calls fixes each column's
            ' ordinal, which ItemArray and positional indexing follow.
            dcL1UtiDiCui = New DataColumn("L1UtiDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1UtiDiCui)
            dcL1Red = New DataColumn("L1Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1Red)
            ' L1B, L1C and L1D repeat the L1 layout exactly: one coded Int16 column followed by
            ' three Int64 amounts, in the same order.
            dcL1BTipo = New DataColumn("L1BTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1BTipo)
            dcL1BUti = New DataColumn("L1BUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1BUti)
            dcL1BUtiDiCui = New DataColumn("L1BUtiDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1BUtiDiCui)
            dcL1BRed = New DataColumn("L1BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1BRed)
            dcL1CTipo = New DataColumn("L1CTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1CTipo)
            dcL1CUti = New DataColumn("L1CUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1CUti)
            dcL1CUtiDiCui = New DataColumn("L1CUtiDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1CUtiDiCui)
            dcL1CRed = New DataColumn("L1CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1CRed)
            dcL1DTipo = New DataColumn("L1DTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1DTipo)
            dcL1DUti = New DataColumn("L1DUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1DUti)
            dcL1DUtiDiCui = New DataColumn("L1DUtiDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1DUtiDiCui)
            dcL1DRed = New DataColumn("L1DRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL1DRed)
            ' The L2 block and its lettered variants B to K use a three-column layout: one coded
            ' Int16 column and two Int64 amounts. The row setters accept codes 0 to 11 for every
            ' Tipo column in this block.
            dcL2Tipo = New DataColumn("L2Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2Tipo)
            dcL2Red = New DataColumn("L2Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2Red)
            dcL2Rit = New DataColumn("L2Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2Rit)
            dcL2BTipo = New DataColumn("L2BTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2BTipo)
            dcL2BRed = New DataColumn("L2BRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2BRed)
            dcL2BRit = New DataColumn("L2BRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2BRit)
            dcL2CTipo = New DataColumn("L2CTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2CTipo)
            dcL2CRed = New DataColumn("L2CRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2CRed)
            dcL2CRit = New DataColumn("L2CRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2CRit)
            dcL2DTipo = New DataColumn("L2DTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2DTipo)
            dcL2DRed = New DataColumn("L2DRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2DRed)
            dcL2DRit = New DataColumn("L2DRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2DRit)
            dcL2ETipo = New DataColumn("L2ETipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2ETipo)
            dcL2ERed = New DataColumn("L2ERed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2ERed)
            dcL2ERit = New DataColumn("L2ERit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2ERit)
            dcL2FTipo = New DataColumn("L2FTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2FTipo)
            dcL2FRed = New DataColumn("L2FRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2FRed)
            dcL2FRit = New DataColumn("L2FRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2FRit)
            dcL2GTipo = New DataColumn("L2GTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2GTipo)
            dcL2GRed = New DataColumn("L2GRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2GRed)
            dcL2GRit = New DataColumn("L2GRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2GRit)
            dcL2HTipo = New DataColumn("L2HTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2HTipo)
            dcL2HRed = New DataColumn("L2HRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2HRed)
            dcL2HRit = New DataColumn("L2HRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2HRit)
            dcL2ITipo = New DataColumn("L2ITipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2ITipo)
            dcL2IRed = New DataColumn("L2IRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2IRed)
            dcL2IRit = New DataColumn("L2IRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2IRit)
            dcL2JTipo = New DataColumn("L2JTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2JTipo)
            dcL2JRed = New DataColumn("L2JRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2JRed)
            dcL2JRit = New DataColumn("L2JRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2JRit)
            dcL2KTipo = New DataColumn("L2KTipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2KTipo)
            dcL2KRed = New DataColumn("L2KRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2KRed)
            dcL2KRit = New DataColumn("L2KRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL2KRit)
            ' No Expression is given for the two L3 columns, so the table does not compute them
            ' from the L2 amounts. They hold only what is assigned or loaded.
            dcL3TotRed = New DataColumn("L3TotRed", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL3TotRed)
            dcL3TotRit = New DataColumn("L3TotRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL3TotRit)
            ' NumMod_IB is Int16 like the coded columns, but no row setter restricts it. The Int16
            ' type of its row property already limits values to the range -32768 to 32767.
            dcNumMod_IB = New DataColumn("NumMod_IB", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcNumMod_IB)
            ' The L4 block consists of twelve Int64 amounts and has no coded column, so none of
            ' its row setters performs a list check.
            dcL4Redd = New DataColumn("L4Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4Redd)
            dcL4Fondi = New DataColumn("L4Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4Fondi)
            dcL4FondiTrust = New DataColumn("L4FondiTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4FondiTrust)
            dcL4CredEstero = New DataColumn("L4CredEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4CredEstero)
            dcL4Rit = New DataColumn("L4Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4Rit)
            dcL4EccImp = New DataColumn("L4EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4EccImp)
            dcL4AltriCred = New DataColumn("L4AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4AltriCred)
            dcL4AccVers = New DataColumn("L4AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4AccVers)
            dcL4ImpEst = New DataColumn("L4ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4ImpEst)
            dcL4ImpEstTrust = New DataColumn("L4ImpEstTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4ImpEstTrust)
            dcL4RecImpSos = New DataColumn("L4RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4RecImpSos)
            dcL4RecImpSosTrust = New DataColumn("L4RecImpSosTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL4RecImpSosTrust)
            ' From L5 to L16 every column is an Int64 amount. The numbers come in Red and Spe
            ' pairs, except L7, L8, L15 and L16, which have a Red column only.
            dcL5Red = New DataColumn("L5Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL5Red)
            dcL5Spe = New DataColumn("L5Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL5Spe)
            dcL6Red = New DataColumn("L6Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL6Red)
            dcL6Spe = New DataColumn("L6Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL6Spe)
            dcL7Red = New DataColumn("L7Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL7Red)
            dcL8Red = New DataColumn("L8Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL8Red)
            dcL9Red = New DataColumn("L9Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL9Red)
            dcL9Spe = New DataColumn("L9Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL9Spe)
            dcL10Red = New DataColumn("L10Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL10Red)
            dcL10Spe = New DataColumn("L10Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL10Spe)
            dcL11Red = New DataColumn("L11Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL11Red)
            dcL11Spe = New DataColumn("L11Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL11Spe)
            dcL12Red = New DataColumn("L12Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL12Red)
            dcL12Spe = New DataColumn("L12Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL12Spe)
            dcL13Red = New DataColumn("L13Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL13Red)
            dcL13Spe = New DataColumn("L13Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL13Spe)
            dcL14Red = New DataColumn("L14Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL14Red)
            dcL14Spe = New DataColumn("L14Spe", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL14Spe)
            dcL15Red = New DataColumn("L15Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL15Red)
            dcL16Red = New DataColumn("L16Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcL16Red)
            ' Provenienza is a plain Int16 column. Neither this table nor the row class defines a
            ' list of allowed values for it.
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcProvenienza)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcForzaDati.MaxLength = 1 : Me.Columns.Add(dcForzaDati)
            ' Sys_NumArc is the third primary key column and holds at most 3 characters. Unlike
            ' the other two key columns, it is not tagged with the "PK" extended property, and it
            ' becomes part of the key only through the constraint below.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcSys_NumArc.MaxLength = 3 : Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered locally by this table, starting at 1 and rising by 1 per
            ' new row: the first new row gets 1 and the second gets 2. It may not be null.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1 : Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and may not be null. It must be set on a new row before
            ' Add_760_164Row, or adding the row throws a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_NumDic.AllowDBNull = False : Me.Columns.Add(dcSys_NumDic)
            ' The third argument True makes this constraint the table's primary key, so
            ' ChiavePadre, ChiaveCustom and Sys_NumArc must all be non-null. The three values
            ' together must be unique. While EnforceConstraints is True, adding a second row with
            ' the same three values throws a ConstraintException. Rows.Find in FindByKey depends
            ' on this key and on bridator column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_164", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub 'InitClass


        ''' <summary>
        ''' Each Column property returns its field as currently bound and performs no lookup. Row
        ''' properties call these accessors twice per read or write: once to index the value and
        ''' once for the column name passed to the base helper.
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

        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn and Sys_NumArcColumn return the three key columns,
        ''' in the same order as the primary key constraint and as FindByKey's parameters.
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

        Public ReadOnly Property Calc_LColumn() As DataColumn
            Get
                Return dcCalc_L
            End Get
        End Property

        Public ReadOnly Property L1TipoColumn() As DataColumn
            Get
                Return dcL1Tipo
            End Get
        End Property

        Public ReadOnly Property L1UtiColumn() As DataColumn
            Get
                Return dcL1Uti
            End Get
        End Property

        Public ReadOnly Property L1UtiDiCuiColumn() As DataColumn
            Get
                Return dcL1UtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1RedColumn() As DataColumn
            Get
                Return dcL1Red
            End Get
        End Property

        Public ReadOnly Property L1BTipoColumn() As DataColumn
            Get
                Return dcL1BTipo
            End Get
        End Property

        Public ReadOnly Property L1BUtiColumn() As DataColumn
            Get
                Return dcL1BUti
            End Get
        End Property

        Public ReadOnly Property L1BUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1BUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1BRedColumn() As DataColumn
            Get
                Return dcL1BRed
            End Get
        End Property

        Public ReadOnly Property L1CTipoColumn() As DataColumn
            Get
                Return dcL1CTipo
            End Get
        End Property

        Public ReadOnly Property L1CUtiColumn() As DataColumn
            Get
                Return dcL1CUti
            End Get
        End Property

        Public ReadOnly Property L1CUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1CUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1CRedColumn() As DataColumn
            Get
                Return dcL1CRed
            End Get
        End Property

        Public ReadOnly Property L1DTipoColumn() As DataColumn
            Get
                Return dcL1DTipo
            End Get
        End Property

        Public ReadOnly Property L1DUtiColumn() As DataColumn
            Get
                Return dcL1DUti
            End Get
        End Property

        Public ReadOnly Property L1DUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1DUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1DRedColumn() As DataColumn
            Get
                Return dcL1DRed
            End Get
        End Property

        Public ReadOnly Property L2TipoColumn() As DataColumn
            Get
                Return dcL2Tipo
            End Get
        End Property

        Public ReadOnly Property L2RedColumn() As DataColumn
            Get
                Return dcL2Red
            End Get
        End Property

        Public ReadOnly Property L2RitColumn() As DataColumn
            Get
                Return dcL2Rit
            End Get
        End Property

        Public ReadOnly Property L2BTipoColumn() As DataColumn
            Get
                Return dcL2BTipo
            End Get
        End Property

        Public ReadOnly Property L2BRedColumn() As DataColumn
            Get
                Return dcL2BRed
            End Get
        End Property

        Public ReadOnly Property L2BRitColumn() As DataColumn
            Get
                Return dcL2BRit
            End Get
        End Property

        Public ReadOnly Property L2CTipoColumn() As DataColumn
            Get
                Return dcL2CTipo
            End Get
        End Property

        Public ReadOnly Property L2CRedColumn() As DataColumn
            Get
                Return dcL2CRed
            End Get
        End Property

        Public ReadOnly Property L2CRitColumn() As DataColumn
            Get
                Return dcL2CRit
            End Get
        End Property

        Public ReadOnly Property L2DTipoColumn() As DataColumn
            Get
                Return dcL2DTipo
            End Get
        End Property

        Public ReadOnly Property L2DRedColumn() As DataColumn
            Get
                Return dcL2DRed
            End Get
        End Property

        Public ReadOnly Property L2DRitColumn() As DataColumn
            Get
                Return dcL2DRit
            End Get
        End Property

        Public ReadOnly Property L2ETipoColumn() As DataColumn
            Get
                Return dcL2ETipo
            End Get
        End Property

        Public ReadOnly Property L2ERedColumn() As DataColumn
            Get
                Return dcL2ERed
            End Get
        End Property

        Public ReadOnly Property L2ERitColumn() As DataColumn
            Get
                Return dcL2ERit
            End Get
        End Property

        Public ReadOnly Property L2FTipoColumn() As DataColumn
            Get
                Return dcL2FTipo
            End Get
        End Property

        Public ReadOnly Property L2FRedColumn() As DataColumn
            Get
                Return dcL2FRed
            End Get
        End Property

        Public ReadOnly Property L2FRitColumn() As DataColumn
            Get
                Return dcL2FRit
            End Get
        End Property

        Public ReadOnly Property L2GTipoColumn() As DataColumn
            Get
                Return dcL2GTipo
            End Get
        End Property

        Public ReadOnly Property L2GRedColumn() As DataColumn
            Get
                Return dcL2GRed
            End Get
        End Property

        Public ReadOnly Property L2GRitColumn() As DataColumn
            Get
                Return dcL2GRit
            End Get
        End Property

        Public ReadOnly Property L2HTipoColumn() As DataColumn
            Get
                Return dcL2HTipo
            End Get
        End Property

        Public ReadOnly Property L2HRedColumn() As DataColumn
            Get
                Return dcL2HRed
            End Get
        End Property

        Public ReadOnly Property L2HRitColumn() As DataColumn
            Get
                Return dcL2HRit
            End Get
        End Property

        Public ReadOnly Property L2ITipoColumn() As DataColumn
            Get
                Return dcL2ITipo
            End Get
        End Property

        Public ReadOnly Property L2IRedColumn() As DataColumn
            Get
                Return dcL2IRed
            End Get
        End Property

        Public ReadOnly Property L2IRitColumn() As DataColumn
            Get
                Return dcL2IRit
            End Get
        End Property

        Public ReadOnly Property L2JTipoColumn() As DataColumn
            Get
                Return dcL2JTipo
            End Get
        End Property

        Public ReadOnly Property L2JRedColumn() As DataColumn
            Get
                Return dcL2JRed
            End Get
        End Property

        Public ReadOnly Property L2JRitColumn() As DataColumn
            Get
                Return dcL2JRit
            End Get
        End Property

        Public ReadOnly Property L2KTipoColumn() As DataColumn
            Get
                Return dcL2KTipo
            End Get
        End Property

        Public ReadOnly Property L2KRedColumn() As DataColumn
            Get
                Return dcL2KRed
            End Get
        End Property

        Public ReadOnly Property L2KRitColumn() As DataColumn
            Get
                Return dcL2KRit
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the live object in the table, with no Expression of its own. Any
        ''' change a caller makes through it, such as to its properties, affects the table directly.
        ''' </summary>
        Public ReadOnly Property L3TotRedColumn() As DataColumn
            Get
                Return dcL3TotRed
            End Get
        End Property

        Public ReadOnly Property L3TotRitColumn() As DataColumn
            Get
                Return dcL3TotRit
            End Get
        End Property

        Public ReadOnly Property NumMod_IBColumn() As DataColumn
            Get
                Return dcNumMod_IB
            End Get
        End Property

        Public ReadOnly Property L4ReddColumn() As DataColumn
            Get
                Return dcL4Redd
            End Get
        End Property

        Public ReadOnly Property L4FondiColumn() As DataColumn
            Get
                Return dcL4Fondi
            End Get
        End Property

        Public ReadOnly Property L4FondiTrustColumn() As DataColumn
            Get
                Return dcL4FondiTrust
            End Get
        End Property

        Public ReadOnly Property L4CredEsteroColumn() As DataColumn
            Get
                Return dcL4CredEstero
            End Get
        End Property

        Public ReadOnly Property L4RitColumn() As DataColumn
            Get
                Return dcL4Rit
            End Get
        End Property

        Public ReadOnly Property L4EccImpColumn() As DataColumn
            Get
                Return dcL4EccImp
            End Get
        End Property

        Public ReadOnly Property L4AltriCredColumn() As DataColumn
            Get
                Return dcL4AltriCred
            End Get
        End Property

        Public ReadOnly Property L4AccVersColumn() As DataColumn
            Get
                Return dcL4AccVers
            End Get
        End Property

        Public ReadOnly Property L4ImpEstColumn() As DataColumn
            Get
                Return dcL4ImpEst
            End Get
        End Property

        Public ReadOnly Property L4ImpEstTrustColumn() As DataColumn
            Get
                Return dcL4ImpEstTrust
            End Get
        End Property

        Public ReadOnly Property L4RecImpSosColumn() As DataColumn
            Get
                Return dcL4RecImpSos
            End Get
        End Property

        Public ReadOnly Property L4RecImpSosTrustColumn() As DataColumn
            Get
                Return dcL4RecImpSosTrust
            End Get
        End Property

        Public ReadOnly Property L5RedColumn() As DataColumn
            Get
                Return dcL5Red
            End Get
        End Property

        Public ReadOnly Property L5SpeColumn() As DataColumn
            Get
                Return dcL5Spe
            End Get
        End Property

        Public ReadOnly Property L6RedColumn() As DataColumn
            Get
                Return dcL6Red
            End Get
        End Property

        Public ReadOnly Property L6SpeColumn() As DataColumn
            Get
                Return dcL6Spe
            End Get
        End Property

        Public ReadOnly Property L7RedColumn() As DataColumn
            Get
                Return dcL7Red
            End Get
        End Property

        Public ReadOnly Property L8RedColumn() As DataColumn
            Get
                Return dcL8Red
            End Get
        End Property

        Public ReadOnly Property L9RedColumn() As DataColumn
            Get
                Return dcL9Red
            End Get
        End Property

        Public ReadOnly Property L9SpeColumn() As DataColumn
            Get
                Return dcL9Spe
            End Get
        End Property

        Public ReadOnly Property L10RedColumn() As DataColumn
            Get
                Return dcL10Red
            End Get
        End Property

        Public ReadOnly Property L10SpeColumn() As DataColumn
            Get
                Return dcL10Spe
            End Get
        End Property

        Public ReadOnly Property L11RedColumn() As DataColumn
            Get
                Return dcL11Red
            End Get
        End Property

        Public ReadOnly Property L11SpeColumn() As DataColumn
            Get
                Return dcL11Spe
            End Get
        End Property

        Public ReadOnly Property L12RedColumn() As DataColumn
            Get
                Return dcL12Red
            End Get
        End Property

        Public ReadOnly Property L12SpeColumn() As DataColumn
            Get
                Return dcL12Spe
            End Get
        End Property

        Public ReadOnly Property L13RedColumn() As DataColumn
            Get
                Return dcL13Red
            End Get
        End Property

        Public ReadOnly Property L13SpeColumn() As DataColumn
            Get
                Return dcL13Spe
            End Get
        End Property

        Public ReadOnly Property L14RedColumn() As DataColumn
            Get
                Return dcL14Red
            End Get
        End Property

        Public ReadOnly Property L14SpeColumn() As DataColumn
            Get
                Return dcL14Spe
            End Get
        End Property

        Public ReadOnly Property L15RedColumn() As DataColumn
            Get
                Return dcL15Red
            End Get
        End Property

        Public ReadOnly Property L16RedColumn() As DataColumn
            Get
                Return dcL16Red
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' The returned object is the live column. A caller that changes its AutoIncrementSeed or
        ''' AutoIncrementStep changes the numbering for every later new row of this table.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' With this column, a caller can test row.IsNull(table.Sys_NumDicColumn) before
        ''' Add_760_164Row to see whether the required value is still missing. Such a check does not
        ''' depend on how the base getter helper treats DBNull.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted that have not been accepted yet. Item and the
        ''' enumerator include those rows as well.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count minus 1. Outside that range, the underlying row
        ''' collection throws. The cast holds because NewRowFromBuilder makes every row of this
        ''' table a _760_164Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_164Row
            Get
                Return CType(Me.Rows(index), _760_164Row)
            End Get
        End Property

        ''' <summary>
        ''' After the base clone, the column fields still need binding to the clone's own columns,
        ''' which InitVars does by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast relies on the base Clone creating an instance of this same class. The clone
            ' has this table's structure but none of its rows, and its fields are unbound until
            ' InitVars runs below.
            Dim cln As _760_164DataTable = CType(MyBase.Clone, _760_164DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with this table's columns. It joins the table only through
        ''' Add_760_164Row, after bridator key columns and Sys_NumDic are filled.
        ''' </summary>
        Public Function New_760_164Row() As _760_164Row
            ' NewRow returns a Detached row holding default values: DBNull for most columns, and
            ' the next auto-increment number for Sys_Identity. That number is taken when the row
            ' is created, so a row made and then discarded still uses one up. After three calls
            ' with the second row discarded, the two rows added hold 1 and 3.
            Return CType(Me.NewRow, _760_164Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. No pending deletion
        ''' stays in the table's change tracking for this row.
        ''' </summary>
        Public Sub Remove_760_164Row(ByVal row As _760_164Row)
            ' After removal the row's state is Detached, and the table keeps no trace of it in its
            ' row collection or change tracking.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the primary key and the non-null columns. A duplicate key
        ''' or a missing Sys_NumDic makes the add throw, and the row is not added.
        ''' </summary>
        Public Sub Add_760_164Row(ByVal row As _760_164Row)
            ' Rows.Add accepts only a Detached row that belongs to this table. A row made by
            ' another table, or one already added, makes the call throw. On success the row's
            ' state becomes Added and stays so until changes are accepted.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Returning the row collection's enumerator means For Each over the table yields its
            ' rows in collection order, typed as Object. A loop variable declared as _760_164Row
            ' casts each row, which succeeds for the reason given at NewRowFromBuilder.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow and data loading create _760_164Row instances. The casts in Item,
        ''' New_760_164Row and FindByKey depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder goes straight to the row constructor, which caches the owning table.
            ' Every row instance of this table, whether from NewRow or from loaded data, is
            ' created here.
            Return New _760_164Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same row class that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_164Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key set at the end of InitClass. The arguments must be
        ''' given in the constraint's column order: parent key, custom key, archive number. The
        ''' result is Nothing when no row matches. Keys are compared as strings, so "1" and "001"
        ''' are different keys.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_164Row
            ' The three strings are packed into an object array in key order and passed to
            ' Rows.Find. If the table has no primary key, as when a deserialized schema lacked the
            ' constraint, Find throws instead of returning Nothing. It also throws if a schema key
            ' has other than three columns, because the array always holds three values.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_164Row)
        End Function
    End Class 'DataTable


    ''' <summary>
    ''' Typed row. Coded choices are checked in their setters, while amounts and other values pass
    ''' straight to the base field helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_164Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor to the row's owning table.
        ''' </summary>
        Private dt760_164 As _760_164DataTable

        ''' <summary>
        ''' The owning table is cached once. A row always stays with the table that created it, so
        ''' every property reads bridator column through this reference.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor receives the builder, which ties the row to the table that
            ' called NewRowFromBuilder. Only after this call does Me.Table return that table, so
            ' the cast on the next line must follow it.
            MyBase.New(rb)
            ' The cast succeeds because the typed table's NewRowFromBuilder is the only caller.
            ' The constructor is Friend, so code outside this assembly cannot build rows of this
            ' type.
            dt760_164 = CType(Me.Table, _760_164DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to a helper in the
                ' row base class. How a DBNull value is turned into the returned String is decided
                ' by that helper, not here.
                Return GetFieldString(Me(dt760_164.FLAGColumn), dt760_164.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' FLAG takes at most one character, enforced by the column.
                SetField(Me(dt760_164.FLAGColumn), Value, dt760_164.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_164.DatVarColumn), dt760_164.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatVar takes at most 6 characters, enforced by the column.
                SetField(Me(dt760_164.DatVarColumn), Value, dt760_164.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_164.OraVarColumn), dt760_164.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' OraVar takes at most 4 characters, enforced by the column.
                SetField(Me(dt760_164.OraVarColumn), Value, dt760_164.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_164.FlagEditColumn), dt760_164.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' FlagEdit takes at most one character.
                SetField(Me(dt760_164.FlagEditColumn), Value, dt760_164.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, with a limit of 4 characters. A longer value throws when
        ''' assigned.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_164.ChiavePadreColumn), dt760_164.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' On a row not yet added, only the 4-character limit applies. Other rows are not
                ' checked until Add_760_164Row. On a row already in the table, a new value is
                ' checked against the key at once while constraints are enforced.
                SetField(Me(dt760_164.ChiavePadreColumn), Value, dt760_164.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, with a limit of 3 characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_164.ChiaveCustomColumn), dt760_164.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A value longer than 3 characters throws when assigned. For example, "AB" and
                ' "ABC" are stored, while "ABCD" is rejected and the previous value stays.
                SetField(Me(dt760_164.ChiaveCustomColumn), Value, dt760_164.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_L() As Int16
            Get
                ' The getter applies no list check. A value that reached the column without going
                ' through the setter, for example through loaded data or the row indexer, is
                ' returned as stored, even if it is neither 0 nor 1.
                Return GetFieldShort(Me(dt760_164.Calc_LColumn), dt760_164.Calc_LColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the value's decimal text against the allowed
                ' list, so here only 0 and 1 pass, and 2 or -1 are rejected. A rejected value
                ' raises no exception. The user sees a modal message, nothing is stored, and the
                ' column keeps bridator previous value. A caller that needs to know whether the
                ' assignment took effect must read the property back.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The message names the rejected value and the column. No exception follows,
                    ' so the caller continues with its next statement as if the assignment had
                    ' run, and any later logic sees the previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_L della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.Calc_LColumn), Value, dt760_164.Calc_LColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L1Tipo() As Int16
            Get
                ' The getter returns the stored Int16 unchanged. Codes 0 to 4 are enforced only
                ' when writing through the setter below.
                Return GetFieldShort(Me(dt760_164.L1TipoColumn), dt760_164.L1TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Allowed codes are 0 to 4. For example, 3 is found in the list and stored, while
                ' 5 or 10 is not found, so a message is shown and the old value stays.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1Tipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L1TipoColumn), Value, dt760_164.L1TipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is only passed on to GetFieldlong when reading. The setter stores Value
        ''' unchanged whatever bolNegative is. The same holds for every amount property below.
        ''' </summary>
        Public Property L1Uti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The bolNegative argument is supplied per read. The same stored amount can be
                ' read both ways from one row by passing True in one call and False in another.
                Return GetFieldlong(Me(dt760_164.L1UtiColumn), dt760_164.L1UtiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' A Long maps directly onto the Int64 column, so nothing is narrowed. For example,
                ' 5000000000, which lies past the Int32 limit, is stored whole.
                SetField(Me(dt760_164.L1UtiColumn), Value, dt760_164.L1UtiColumn.ColumnName)
            End Set
        End Property

        Public Property L1UtiDiCui(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Read through GetFieldlong like every other Int64 amount. Example: after
                ' row.L1UtiDiCui = 200, row.L1UtiDiCui(False) reads back the stored 200, as passed
                ' through the helper with False.
                Return GetFieldlong(Me(dt760_164.L1UtiDiCuiColumn), dt760_164.L1UtiDiCuiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1UtiDiCuiColumn), Value, dt760_164.L1UtiDiCuiColumn.ColumnName)
            End Set
        End Property

        Public Property L1Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1RedColumn), dt760_164.L1RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1RedColumn), Value, dt760_164.L1RedColumn.ColumnName)
            End Set
        End Property

        Public Property L1BTipo() As Int16
            Get
                ' The L1 variants store their codes as numbers, not text, so the getter uses
                ' GetFieldShort to match the Int16 column.
                Return GetFieldShort(Me(dt760_164.L1BTipoColumn), dt760_164.L1BTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 4, as L1Tipo. A rejected value is reported by message
                ' only and is not stored.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1BTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L1BTipoColumn), Value, dt760_164.L1BTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L1BUti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L1BUti is stored apart from L1Uti. Assigning one leaves the other untouched,
                ' even though the two groups share the same layout.
                Return GetFieldlong(Me(dt760_164.L1BUtiColumn), dt760_164.L1BUtiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1BUtiColumn), Value, dt760_164.L1BUtiColumn.ColumnName)
            End Set
        End Property

        Public Property L1BUtiDiCui(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1BUtiDiCuiColumn), dt760_164.L1BUtiDiCuiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1BUtiDiCuiColumn), Value, dt760_164.L1BUtiDiCuiColumn.ColumnName)
            End Set
        End Property

        Public Property L1BRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1BRedColumn), dt760_164.L1BRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1BRedColumn), Value, dt760_164.L1BRedColumn.ColumnName)
            End Set
        End Property

        Public Property L1CTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L1CTipoColumn), dt760_164.L1CTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 4, as L1Tipo. A rejected value is reported by message
                ' only and is not stored.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1CTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L1CTipoColumn), Value, dt760_164.L1CTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L1CUti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Each L1 variant's amounts are independent of its code. An amount can be set
                ' while the group's Tipo column is still DBNull.
                Return GetFieldlong(Me(dt760_164.L1CUtiColumn), dt760_164.L1CUtiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1CUtiColumn), Value, dt760_164.L1CUtiColumn.ColumnName)
            End Set
        End Property

        Public Property L1CUtiDiCui(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1CUtiDiCuiColumn), dt760_164.L1CUtiDiCuiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1CUtiDiCuiColumn), Value, dt760_164.L1CUtiDiCuiColumn.ColumnName)
            End Set
        End Property

        Public Property L1CRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1CRedColumn), dt760_164.L1CRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1CRedColumn), Value, dt760_164.L1CRedColumn.ColumnName)
            End Set
        End Property

        Public Property L1DTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L1DTipoColumn), dt760_164.L1DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 4, as L1Tipo. A rejected value is reported by message
                ' only and is not stored.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' L1DTipo is the last coded column of the L1 block. It uses the same 0 to 4
                    ' list as L1Tipo, L1BTipo and L1CTipo, kept as a separate literal in each
                    ' setter.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1DTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L1DTipoColumn), Value, dt760_164.L1DTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L1DUti(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1DUtiColumn), dt760_164.L1DUtiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1DUtiColumn), Value, dt760_164.L1DUtiColumn.ColumnName)
            End Set
        End Property

        Public Property L1DUtiDiCui(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1DUtiDiCuiColumn), dt760_164.L1DUtiDiCuiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1DUtiDiCuiColumn), Value, dt760_164.L1DUtiDiCuiColumn.ColumnName)
            End Set
        End Property

        Public Property L1DRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L1DRedColumn), dt760_164.L1DRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L1DRedColumn), Value, dt760_164.L1DRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2Tipo() As Int16
            Get
                ' L2Tipo and its B to K variants read through the same helper as the L1 codes.
                ' Only the allowed list in the setter differs: 0 to 11 here, against 0 to 4 in the
                ' L1 group.
                Return GetFieldShort(Me(dt760_164.L2TipoColumn), dt760_164.L2TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Allowed codes are 0 to 11. For example, 11 matches the "11" in the list and is
                ' stored, while 12 appears nowhere in the text and is rejected with a message,
                ' leaving the old value in place.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' The value shown in the message is formatted with Value.ToString, the same
                    ' text the list test used. For 12, the message shows 12 and the column keeps
                    ' its earlier code.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2Tipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2TipoColumn), Value, dt760_164.L2TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2RedColumn), dt760_164.L2RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Red and Rit of each L2 group are stored independently. Nothing here ties an
                ' amount to its group's Tipo code, so amounts can be set in any order relative to
                ' the code.
                SetField(Me(dt760_164.L2RedColumn), Value, dt760_164.L2RedColumn.ColumnName)
            End Set
        End Property

        Public Property L2Rit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2RitColumn), dt760_164.L2RitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' The setter forwards Value unchanged to the base helper. Whether a negative
                ' amount is stored as negative depends only on the value passed in.
                SetField(Me(dt760_164.L2RitColumn), Value, dt760_164.L2RitColumn.ColumnName)
            End Set
        End Property

        Public Property L2BTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2BTipoColumn), dt760_164.L2BTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2BTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2BTipoColumn), Value, dt760_164.L2BTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2BRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L2BRed belongs to the B group, whose code lives in L2BTipo. The group letter
                ' appears in the property, accessor, field and column names, which must all agree.
                Return GetFieldlong(Me(dt760_164.L2BRedColumn), dt760_164.L2BRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2BRedColumn), Value, dt760_164.L2BRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2BRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2BRitColumn), dt760_164.L2BRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2BRitColumn), Value, dt760_164.L2BRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2CTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2CTipoColumn), dt760_164.L2CTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' The list literal is repeated in each L2 setter. Changing the allowed codes
                    ' for one group does not change them for the others.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2CTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2CTipoColumn), Value, dt760_164.L2CTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2CRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2CRedColumn), dt760_164.L2CRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2CRedColumn), Value, dt760_164.L2CRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2CRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2CRitColumn), dt760_164.L2CRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2CRitColumn), Value, dt760_164.L2CRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2DTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2DTipoColumn), dt760_164.L2DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2DTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2DTipoColumn), Value, dt760_164.L2DTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2DRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2DRedColumn), dt760_164.L2DRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2DRedColumn), Value, dt760_164.L2DRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2DRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2DRitColumn), dt760_164.L2DRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2DRitColumn), Value, dt760_164.L2DRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2ETipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2ETipoColumn), dt760_164.L2ETipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' Assignments through this setter are validated, but assignments through the
                    ' row's indexer with L2ETipoColumn are not, because they bypass this property.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ETipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2ETipoColumn), Value, dt760_164.L2ETipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2ERed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2ERedColumn), dt760_164.L2ERedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2ERedColumn), Value, dt760_164.L2ERedColumn.ColumnName)
            End Set
        End Property

        Public Property L2ERit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2ERitColumn), dt760_164.L2ERitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2ERitColumn), Value, dt760_164.L2ERitColumn.ColumnName)
            End Set
        End Property

        Public Property L2FTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2FTipoColumn), dt760_164.L2FTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2FTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2FTipoColumn), Value, dt760_164.L2FTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2FRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2FRedColumn), dt760_164.L2FRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2FRedColumn), Value, dt760_164.L2FRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2FRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2FRitColumn), dt760_164.L2FRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2FRitColumn), Value, dt760_164.L2FRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2GTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2GTipoColumn), dt760_164.L2GTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' The test runs on Value.ToString. A negative code such as -1 always fails,
                    ' since its text starts with a minus sign that the list does not contain.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2GTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2GTipoColumn), Value, dt760_164.L2GTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2GRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2GRedColumn), dt760_164.L2GRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2GRedColumn), Value, dt760_164.L2GRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2GRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2GRitColumn), dt760_164.L2GRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2GRitColumn), Value, dt760_164.L2GRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2HTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2HTipoColumn), dt760_164.L2HTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2HTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2HTipoColumn), Value, dt760_164.L2HTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2HRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2HRedColumn), dt760_164.L2HRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2HRedColumn), Value, dt760_164.L2HRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2HRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2HRitColumn), dt760_164.L2HRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2HRitColumn), Value, dt760_164.L2HRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2ITipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2ITipoColumn), dt760_164.L2ITipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ITipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2ITipoColumn), Value, dt760_164.L2ITipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2IRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2IRedColumn), dt760_164.L2IRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2IRedColumn), Value, dt760_164.L2IRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2IRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2IRitColumn), dt760_164.L2IRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2IRitColumn), Value, dt760_164.L2IRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2JTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2JTipoColumn), dt760_164.L2JTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2JTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2JTipoColumn), Value, dt760_164.L2JTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2JRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2JRedColumn), dt760_164.L2JRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2JRedColumn), Value, dt760_164.L2JRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2JRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2JRitColumn), dt760_164.L2JRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2JRitColumn), Value, dt760_164.L2JRitColumn.ColumnName)
            End Set
        End Property

        Public Property L2KTipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.L2KTipoColumn), dt760_164.L2KTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same allowed codes, 0 to 11, as L2Tipo. Rejection shows a message and keeps the
                ' previous value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' L2KTipo is the last coded column. With eleven L2 groups, there are eleven
                    ' separately validated Tipo setters in this block.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2KTipo della tabella 760_164", Value.ToString))
                Else : SetField(Me(dt760_164.L2KTipoColumn), Value, dt760_164.L2KTipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property L2KRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L2KRedColumn), dt760_164.L2KRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2KRedColumn), Value, dt760_164.L2KRedColumn.ColumnName)
            End Set
        End Property

        Public Property L2KRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L2KRit is the last amount of the L2 groups. Amounts in the L3 columns that
                ' follow are not summed from these values by this class.
                Return GetFieldlong(Me(dt760_164.L2KRitColumn), dt760_164.L2KRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L2KRitColumn), Value, dt760_164.L2KRitColumn.ColumnName)
            End Set
        End Property

        Public Property L3TotRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The total is read from its own column, like any other amount. It is not
                ' recomputed from the L2 groups when read.
                Return GetFieldlong(Me(dt760_164.L3TotRedColumn), dt760_164.L3TotRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                ' Setting the total leaves every L2 amount unchanged, and changing an L2 amount
                ' does not update this column.
                SetField(Me(dt760_164.L3TotRedColumn), Value, dt760_164.L3TotRedColumn.ColumnName)
            End Set
        End Property

        Public Property L3TotRit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L3TotRitColumn), dt760_164.L3TotRitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L3TotRitColumn), Value, dt760_164.L3TotRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the coded Tipo columns, NumMod_IB accepts any Int16 without a check.
        ''' </summary>
        Public Property NumMod_IB() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.NumMod_IBColumn), dt760_164.NumMod_IBColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_164.NumMod_IBColumn), Value, dt760_164.NumMod_IBColumn.ColumnName)
            End Set
        End Property

        Public Property L4Redd(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L4Redd is spelled with a double d, unlike the Red columns of the other blocks.
                ' The property, the accessor, the field and the column name all use this same
                ' spelling, and the binding by name depends on it.
                Return GetFieldlong(Me(dt760_164.L4ReddColumn), dt760_164.L4ReddColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4ReddColumn), Value, dt760_164.L4ReddColumn.ColumnName)
            End Set
        End Property

        Public Property L4Fondi(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4FondiColumn), dt760_164.L4FondiColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4FondiColumn), Value, dt760_164.L4FondiColumn.ColumnName)
            End Set
        End Property

        Public Property L4FondiTrust(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Each Trust amount has its own column. Setting L4FondiTrust leaves L4Fondi as it
                ' was, and the reverse also holds.
                Return GetFieldlong(Me(dt760_164.L4FondiTrustColumn), dt760_164.L4FondiTrustColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4FondiTrustColumn), Value, dt760_164.L4FondiTrustColumn.ColumnName)
            End Set
        End Property

        Public Property L4CredEstero(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4CredEsteroColumn), dt760_164.L4CredEsteroColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4CredEsteroColumn), Value, dt760_164.L4CredEsteroColumn.ColumnName)
            End Set
        End Property

        Public Property L4Rit(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4RitColumn), dt760_164.L4RitColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4RitColumn), Value, dt760_164.L4RitColumn.ColumnName)
            End Set
        End Property

        Public Property L4EccImp(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Like every L4 amount, L4EccImp has no coded companion, so its setter stores any
                ' Long without a message or a check.
                Return GetFieldlong(Me(dt760_164.L4EccImpColumn), dt760_164.L4EccImpColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4EccImpColumn), Value, dt760_164.L4EccImpColumn.ColumnName)
            End Set
        End Property

        Public Property L4AltriCred(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4AltriCredColumn), dt760_164.L4AltriCredColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4AltriCredColumn), Value, dt760_164.L4AltriCredColumn.ColumnName)
            End Set
        End Property

        Public Property L4AccVers(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L4AccVers is read with the caller's bolNegative and written as given. Nothing in
                ' this class relates it to the other L4 amounts.
                Return GetFieldlong(Me(dt760_164.L4AccVersColumn), dt760_164.L4AccVersColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4AccVersColumn), Value, dt760_164.L4AccVersColumn.ColumnName)
            End Set
        End Property

        Public Property L4ImpEst(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4ImpEstColumn), dt760_164.L4ImpEstColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4ImpEstColumn), Value, dt760_164.L4ImpEstColumn.ColumnName)
            End Set
        End Property

        Public Property L4ImpEstTrust(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4ImpEstTrustColumn), dt760_164.L4ImpEstTrustColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4ImpEstTrustColumn), Value, dt760_164.L4ImpEstTrustColumn.ColumnName)
            End Set
        End Property

        Public Property L4RecImpSos(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L4RecImpSosColumn), dt760_164.L4RecImpSosColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4RecImpSosColumn), Value, dt760_164.L4RecImpSosColumn.ColumnName)
            End Set
        End Property

        Public Property L4RecImpSosTrust(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L4RecImpSosTrust is the last of the twelve L4 amounts, matching the last L4
                ' entry in InitClass and InitVars.
                Return GetFieldlong(Me(dt760_164.L4RecImpSosTrustColumn), dt760_164.L4RecImpSosTrustColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L4RecImpSosTrustColumn), Value, dt760_164.L4RecImpSosTrustColumn.ColumnName)
            End Set
        End Property

        Public Property L5Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' In the L5 to L16 block, pairs share a number but not storage. L5Red and L5Spe
                ' are separate Int64 columns, set independently.
                Return GetFieldlong(Me(dt760_164.L5RedColumn), dt760_164.L5RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L5RedColumn), Value, dt760_164.L5RedColumn.ColumnName)
            End Set
        End Property

        Public Property L5Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L5SpeColumn), dt760_164.L5SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L5SpeColumn), Value, dt760_164.L5SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L6Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L6RedColumn), dt760_164.L6RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L6RedColumn), Value, dt760_164.L6RedColumn.ColumnName)
            End Set
        End Property

        Public Property L6Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L6SpeColumn), dt760_164.L6SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L6SpeColumn), Value, dt760_164.L6SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L7Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L7 has no Spe companion, so no L7Spe property, accessor or column exists. The
                ' same holds for L8, L15 and L16.
                Return GetFieldlong(Me(dt760_164.L7RedColumn), dt760_164.L7RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L7RedColumn), Value, dt760_164.L7RedColumn.ColumnName)
            End Set
        End Property

        Public Property L8Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L8RedColumn), dt760_164.L8RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L8RedColumn), Value, dt760_164.L8RedColumn.ColumnName)
            End Set
        End Property

        Public Property L9Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L9RedColumn), dt760_164.L9RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L9RedColumn), Value, dt760_164.L9RedColumn.ColumnName)
            End Set
        End Property

        Public Property L9Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L9SpeColumn), dt760_164.L9SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L9SpeColumn), Value, dt760_164.L9SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L10Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L10 returns to the Red and Spe pairing that runs through L14. Each member of the
                ' pair is read and written on its own.
                Return GetFieldlong(Me(dt760_164.L10RedColumn), dt760_164.L10RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L10RedColumn), Value, dt760_164.L10RedColumn.ColumnName)
            End Set
        End Property

        Public Property L10Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L10SpeColumn), dt760_164.L10SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L10SpeColumn), Value, dt760_164.L10SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L11Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L11RedColumn), dt760_164.L11RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L11RedColumn), Value, dt760_164.L11RedColumn.ColumnName)
            End Set
        End Property

        Public Property L11Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L11SpeColumn), dt760_164.L11SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L11SpeColumn), Value, dt760_164.L11SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L12Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L12RedColumn), dt760_164.L12RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L12RedColumn), Value, dt760_164.L12RedColumn.ColumnName)
            End Set
        End Property

        Public Property L12Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L12SpeColumn), dt760_164.L12SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L12SpeColumn), Value, dt760_164.L12SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L13Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L13RedColumn), dt760_164.L13RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L13RedColumn), Value, dt760_164.L13RedColumn.ColumnName)
            End Set
        End Property

        Public Property L13Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L13SpeColumn), dt760_164.L13SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L13SpeColumn), Value, dt760_164.L13SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L14Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L14RedColumn), dt760_164.L14RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L14RedColumn), Value, dt760_164.L14RedColumn.ColumnName)
            End Set
        End Property

        Public Property L14Spe(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L14SpeColumn), dt760_164.L14SpeColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L14SpeColumn), Value, dt760_164.L14SpeColumn.ColumnName)
            End Set
        End Property

        Public Property L15Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' L15Red and L16Red close the amount columns. Only Provenienza, ForzaDati and the
                ' three system columns follow.
                Return GetFieldlong(Me(dt760_164.L15RedColumn), dt760_164.L15RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L15RedColumn), Value, dt760_164.L15RedColumn.ColumnName)
            End Set
        End Property

        Public Property L16Red(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_164.L16RedColumn), dt760_164.L16RedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_164.L16RedColumn), Value, dt760_164.L16RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Provenienza also accepts any Int16 without a check.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(dt760_164.ProvenienzaColumn), dt760_164.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The setter writes any Int16 without a check, unlike the Tipo setters, so no
                ' message can appear when assigning Provenienza.
                SetField(Me(dt760_164.ProvenienzaColumn), Value, dt760_164.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dt760_164.ForzaDatiColumn), dt760_164.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ForzaDati takes at most one character.
                SetField(Me(dt760_164.ForzaDatiColumn), Value, dt760_164.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. Changing it on a row already in the table is checked against
        ''' the key, and a clash with another row throws.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_164.Sys_NumArcColumn), dt760_164.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' On a row not yet in the table, only the 3-character limit is checked. The key
                ' check runs when the row is added, or at once on a row already added.
                SetField(Me(dt760_164.Sys_NumArcColumn), Value, dt760_164.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the table's auto-increment. A value set here replaces it and may not
        ''' be null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' Right after New_760_164Row this already returns a number, because the
                ' auto-increment value is assigned when the row is created, not when it is added.
                Return GetFieldInt(Me(dt760_164.Sys_IdentityColumn), dt760_164.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is neither part of the primary key nor covered by a unique
                ' constraint in InitClass. Two rows can therefore hold the same number without any
                ' constraint check failing.
                SetField(Me(dt760_164.Sys_IdentityColumn), Value, dt760_164.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required before the row is added, because the column does not allow null.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' Until a value is assigned, the cell holds DBNull, because the column has no
                ' default. The result of reading it then depends on how GetFieldInt handles
                ' DBNull.
                Return GetFieldInt(Me(dt760_164.Sys_NumDicColumn), dt760_164.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Assigning any Int32 here satisfies the non-null rule that Add_760_164Row checks.
                ' No range or uniqueness check applies to this column in this class.
                SetField(Me(dt760_164.Sys_NumDicColumn), Value, dt760_164.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class 'DataRow

End Class 'DataSet
