Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed data set holding the single table "760_244". It can be binary-serialized through the
''' protected constructor below, which rebuilds the schema from the serialized XSD before the
''' rows are loaded. DebuggerStepThrough makes Step Into pass over bridator members.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_244
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the table named "760_244". InitClass sets it on fresh construction,
    ''' and InitVars re-reads it by name after deserialization or Clone. It is Nothing when a
    ''' deserialized schema has no such table.
    ''' </summary>
    Private dt760_244 As _760_244DataTable

    ''' <summary>
    ''' Fresh instance. InitClass builds the schema and sets the cached field directly, so no
    ''' InitVars call is needed here.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first, so the Tables collection already exists when InitClass
        ' adds the "760_244" table on the next line.
        MyBase.New()
        ' Builds the schema with no rows. A freshly constructed set therefore starts with the
        ' typed table in place, and _760_244 returns it until someone removes the table from
        ' Tables.
        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor; the signature must stay (SerializationInfo,
    ''' StreamingContext) for the runtime to find it. The schema arrives as an XSD string under
    ''' the entry "XmlSchema". GetSerializationData reads the row data afterwards, so the tables
    ''' must exist before that call.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when the stream has no
        ' "XmlSchema" entry at all. The Nothing test below therefore only catches an entry that
        ' was stored with a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With no schema string, the fixed schema from InitClass is used instead.
        If strSchema IsNot Nothing Then
            ' Temporary set used only to parse the schema. It holds no rows, so the Merge
            ' below carries columns and constraints only.
            Dim ds As New DataSet()
            ' The XSD is parsed in memory through a StringReader. A malformed schema string makes
            ' ReadXmlSchema throw, so the constructor fails before any table is added to this set
            ' and before any row is read.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' A typed table is created only when the serialized schema contains "760_244".
            ' Otherwise dt760_244 stays Nothing after InitVars, and the _760_244 property
            ' returns Nothing.
            If ds.Tables("760_244") IsNot Nothing Then
                ' The typed table must be in Tables before Merge. Merge matches tables by
                ' name, so it fills this empty typed table with the serialized columns and
                ' key. Without it, Merge would add a plain DataTable and bridator rows would not be
                ' _760_244Row. The constructor used here copies only the name, so the table
                ' has no columns until the merge.
                Me.Tables.Add(New _760_244DataTable(ds.Tables("760_244")))
            End If
            ' The name and the constraint setting come from the serialized schema, not from
            ' the defaults in InitClass.
            Me.DataSetName = ds.DataSetName
            ' Both values are in place before Merge and GetSerializationData run. From here on,
            ' the serialized constraint setting applies, not the True that InitClass would have
            ' set.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create every column and table the
            ' temporary set holds. Any table other than "760_244" arrives as an untyped
            ' DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Column fields are bound only now, after Merge has created the columns. Called
            ' any earlier, each lookup by name would return Nothing.
            InitVars()
        Else
            ' In this branch the columns, length limits and five-column key from InitClass define
            ' the table. The row data read afterwards must fit that fixed schema.
            InitClass()
        End If

        ' Loads the serialized rows into the tables built above. It runs in both branches, so
        ' it must stay after the schema is in place.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-reads the cached table and bridator column fields by name. This is needed whenever the
    ''' table objects are replaced, as after deserialization or Clone. If the table is absent,
    ''' the field is left Nothing and no column fields are touched.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) returns Nothing when no table has that name, and CType of Nothing stays
        ' Nothing. A table of that name that is only a plain DataTable would make the cast throw
        ' InvalidCastException. That is why the deserialization constructor adds the typed table
        ' before Merge.
        Me.dt760_244 = CType(Me.Tables("760_244"), _760_244DataTable)
        ' Without the table there are no column fields to bind, so this check keeps the call below
        ' from running on Nothing.
        If Me.dt760_244 IsNot Nothing Then
            ' Rebinds the table's own column fields so they refer to the column objects now in
            ' this table, rather than to columns of an earlier table object.
            Me.dt760_244.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the fixed schema for a new instance. EnforceConstraints is True, so the
    ''' five-column unique key and the non-null rules are checked on every add and change.
    ''' </summary>
    Private Sub InitClass()
        ' Default name for a fresh set. The deserialization constructor takes the name from the
        ' stored schema instead, and reaches this method only when the schema string is Nothing.
        Me.DataSetName = "ds760_244"
        Me.EnforceConstraints = True

        ' The table constructor runs the table's own InitClass, so all ninety columns and the
        ' unique key exist before the table joins the set.
        Me.dt760_244 = New _760_244DataTable()
        ' Registers the table under "760_244". DataTableCollection.Add throws
        ' DuplicateNameException if a table with that name and namespace is already present.
        Me.Tables.Add(dt760_244)
    End Sub


    ''' <summary>
    ''' Returning False keeps Tables from being written as a separate property value. The schema
    ''' travels in the "XmlSchema" entry and is rebuilt in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype
    ''' does not match. Returns Nothing when no table matches. Example:
    ''' GetType(_760_244DataTable) returns the table held here, while GetType(DataTableBase)
    ''' returns Nothing because no table is of that exact type. If the matching table is not a
    ''' DataTableBase, DirectCast throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        ' Walks Tables in the order the tables were added. If two tables had the same exact type,
        ' the one added first would be returned.
        For Each table As DataTable In Me.Tables
            ' GetType gives the concrete runtime class, so a base type never matches.
            ' Object.Equals returns False when objtype is Nothing, so a Nothing argument falls
            ' through to the final Return Nothing.
            If Object.Equals(table.[GetType](), objtype) Then
                ' DirectCast does no conversion. Example: an untyped DataTable that Merge added
                ' from a serialized schema matches GetType(DataTable), and this line then throws
                ' InvalidCastException, because DataTable does not inherit DataTableBase.
                Return DirectCast(table, DataTableBase)
            End If
        Next
        ' Reached when no table's type matched, which includes an empty Tables collection.
        Return Nothing
    End Function

    ''' <summary>
    ''' Nothing after deserializing a schema without the "760_244" table.
    ''' </summary>
    Public ReadOnly Property _760_244() As _760_244DataTable
        Get
            ' Returns the cached field without a name lookup, so it reflects whichever table
            ' InitClass or the most recent InitVars call stored.
            Return Me.dt760_244
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone copies the schema into new table objects and copies no rows. The cached
    ''' field must be re-read by name, or it would still point at this set's table instead of
    ''' the clone's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone creates the copy with this object's runtime type, which is why the
        ' DirectCast to ds760_244 succeeds.
        Dim ds As ds760_244 = DirectCast(MyBase.Clone, ds760_244)
        ' One call rebinds both the clone's table field and, through the table's InitVars, every
        ' column field of the cloned table.
        ds.InitVars()
        Return ds
    End Function


    ''' <summary>
    ''' Typed table "760_244". Every row it creates is a _760_244Row (see NewRowFromBuilder).
    ''' Bridator primary key is the five-column unique constraint set in InitClass, and FindByKey
    ''' depends on it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_244DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' InitClass sets these fields for a fresh table, and InitVars sets them for a table
        ''' rebuilt from a schema or cloned. The row accessors read them on every call.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        Private dcRicavi_Tot As DataColumn
        Private dcAggi As DataColumn
        Private dcRicavi As DataColumn
        Private dcAltriProv_DiCui As DataColumn
        Private dcAltriProv_Ricavi As DataColumn
        Private dcAltriProv As DataColumn
        Private dcLavInterni As DataColumn
        Private dcRecTreTer As DataColumn
        Private dcAltriProvPosFab As DataColumn
        Private dcAltriProvPos As DataColumn
        Private dcAltriProvPosTot As DataColumn
        Private dcEsIniOpere As DataColumn
        Private dcRimFinOpere As DataColumn
        Private dcEsIniMerci_TotTot As DataColumn
        Private dcEsistenzeIniAggi As DataColumn
        Private dcEsIniMerci_Tot As DataColumn
        Private dcRimFinMerci_TotTot As DataColumn
        Private dcRimanenzeFinAggi As DataColumn
        Private dcRimFinMerci_Tot As DataColumn
        Private dcCostiMaterie As DataColumn
        Private dcCostiAggi As DataColumn
        Private dcCostiMaterie_Tot As DataColumn
        Private dcCostiServizi_Tot As DataColumn
        Private dcBeniAggFissoDistr As DataColumn
        Private dcCostiServizi As DataColumn
        Private dcSpeAcqMerciR2 As DataColumn
        Private dcSpeAcqServizi As DataColumn
        Private dcSpeAcqServiziCalc As DataColumn
        Private dcAltriCostiServCalc As DataColumn
        Private dcCanoniImmo As DataColumn
        Private dcLocNoFin As DataColumn
        Private dcCanoni As DataColumn
        Private dcAltriCostiBeniTerzi As DataColumn
        Private dcCostoGodi As DataColumn
        Private dcSpeseLavDipR2 As DataColumn
        Private dcSpeseLavDipR4 As DataColumn
        Private dcSpeTrasCorr As DataColumn
        Private dcSpeseLavDipR1a As DataColumn
        Private dcSpeseLavDip As DataColumn
        Private dcSpeseBeni516 As DataColumn
        Private dcAmmBeniStrum As DataColumn
        Private dcQuoAmm As DataColumn
        Private dcQuoAmmSpe As DataColumn
        Private dcAccantonamentiR1a As DataColumn
        Private dcDiCuiEsclCred As DataColumn
        Private dcDiCuiPerdCred As DataColumn
        Private dcOneriDiversi As DataColumn
        Private dcAltriCompNegDiCui As DataColumn
        Private dcGestioneFinCalc As DataColumn
        Private dcInteressiFinCalc As DataColumn
        Private dcReddito As DataColumn
        Private dcQuadratura As DataColumn
        Private dcValBeniStr As DataColumn
        Private dcBeniLocFin As DataColumn
        Private dcAltriBeniStrum As DataColumn
        Private dcCompPosZ901 As DataColumn
        Private dcCompPosZ902 As DataColumn
        Private dcCompPosZ903 As DataColumn
        Private dcCompPosZ904 As DataColumn
        Private dcMaggFiscali As DataColumn
        Private dcTrasfAzienda As DataColumn
        Private dcMinusvRistr As DataColumn
        Private dcAccTFR As DataColumn
        Private dcOneriTasse As DataColumn
        Private dcFlagComp As DataColumn
        Private dcEsenteIva As DataColumn
        Private dcVolAff As DataColumn
        Private dcAltreOp As DataColumn
        Private dcIva As DataColumn
        Private dcIvaDiCuiAnniPrec As DataColumn
        Private dcIvaDiCuiAnnoCorr As DataColumn
        Private dcIvaIntrattenimento As DataColumn
        Private dcAltraIva As DataColumn
        Private dcF32_StudiB As DataColumn
        Private dcF35_StudiC As DataColumn
        Private dcSplitPayment As DataColumn
        Private dcTotCompPosNeg As DataColumn
        Private dcOneriTasse_Flag As DataColumn
        Private dcDiCuiEsclCred_Flag As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Fresh table: InitClass creates all columns and the key. The other constructor sets
        ''' the same five framework values; keep both in step so a table rebuilt from a
        ''' serialized schema carries the same settings.
        ''' </summary>
        Friend Sub New()
            ' The name must be exactly "760_244", the literal the data set uses in InitVars and in
            ' the deserialization constructor. Any other name would leave the data set's dt760_244
            ' field Nothing after those lookups.
            MyBase.New("760_244")
            ' Runs before the framework properties below are assigned, so the columns and the
            ' unique key already exist when those values are set.
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            ' Schema gets an empty string rather than Nothing, so code reading it back sees "" and
            ' not a null reference.
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the name of the given table is
        ''' taken: no columns are copied and InitClass is not called. Columns arrive later
        ''' through DataSet.Merge, and InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' table must not be Nothing, or reading TableName throws NullReferenceException. The
            ' data set's deserialization constructor checks ds.Tables("760_244") before calling,
            ' so the name taken here is "760_244".
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Binds each field to the column of the same name. A name that is not present yields
        ''' Nothing, and any row accessor for that column then fails when it indexes the row
        ''' with Nothing. A column renamed in InitClass must be renamed here too.
        ''' </summary>
        Friend Sub InitVars()


            ' Columns(name) tries an exact, case-sensitive match first and then a case-insensitive
            ' one. A merged column named "flag" would still bind here, as long as no other column
            ' differs from it only in case.
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            ' The key columns are looked up like the rest. The unique key of a rebuilt table
            ' already references the merged column objects, and those are the same objects bound
            ' here.
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcForzaDati = Columns("ForzaDati")
            ' From here to TotCompPosNeg, each lookup feeds one Int64 property pair of
            ' _760_244Row. A missing name therefore breaks both the read-write property and its
            ' bolNegative overload.
            Me.dcRicavi_Tot = Columns("Ricavi_Tot")
            Me.dcAggi = Columns("Aggi")
            Me.dcRicavi = Columns("Ricavi")
            Me.dcAltriProv_DiCui = Columns("AltriProv_DiCui")
            Me.dcAltriProv_Ricavi = Columns("AltriProv_Ricavi")
            Me.dcAltriProv = Columns("AltriProv")
            Me.dcLavInterni = Columns("LavInterni")
            Me.dcRecTreTer = Columns("RecTreTer")
            Me.dcAltriProvPosFab = Columns("AltriProvPosFab")
            Me.dcAltriProvPos = Columns("AltriProvPos")
            Me.dcAltriProvPosTot = Columns("AltriProvPosTot")
            Me.dcEsIniOpere = Columns("EsIniOpere")
            Me.dcRimFinOpere = Columns("RimFinOpere")
            Me.dcEsIniMerci_TotTot = Columns("EsIniMerci_TotTot")
            Me.dcEsistenzeIniAggi = Columns("EsistenzeIniAggi")
            Me.dcEsIniMerci_Tot = Columns("EsIniMerci_Tot")
            Me.dcRimFinMerci_TotTot = Columns("RimFinMerci_TotTot")
            Me.dcRimanenzeFinAggi = Columns("RimanenzeFinAggi")
            Me.dcRimFinMerci_Tot = Columns("RimFinMerci_Tot")
            Me.dcCostiMaterie = Columns("CostiMaterie")
            Me.dcCostiAggi = Columns("CostiAggi")
            Me.dcCostiMaterie_Tot = Columns("CostiMaterie_Tot")
            Me.dcCostiServizi_Tot = Columns("CostiServizi_Tot")
            Me.dcBeniAggFissoDistr = Columns("BeniAggFissoDistr")
            Me.dcCostiServizi = Columns("CostiServizi")
            Me.dcSpeAcqMerciR2 = Columns("SpeAcqMerciR2")
            Me.dcSpeAcqServizi = Columns("SpeAcqServizi")
            Me.dcSpeAcqServiziCalc = Columns("SpeAcqServiziCalc")
            Me.dcAltriCostiServCalc = Columns("AltriCostiServCalc")
            Me.dcCanoniImmo = Columns("CanoniImmo")
            Me.dcLocNoFin = Columns("LocNoFin")
            Me.dcCanoni = Columns("Canoni")
            Me.dcAltriCostiBeniTerzi = Columns("AltriCostiBeniTerzi")
            Me.dcCostoGodi = Columns("CostoGodi")
            Me.dcSpeseLavDipR2 = Columns("SpeseLavDipR2")
            Me.dcSpeseLavDipR4 = Columns("SpeseLavDipR4")
            Me.dcSpeTrasCorr = Columns("SpeTrasCorr")
            Me.dcSpeseLavDipR1a = Columns("SpeseLavDipR1a")
            Me.dcSpeseLavDip = Columns("SpeseLavDip")
            Me.dcSpeseBeni516 = Columns("SpeseBeni516")
            Me.dcAmmBeniStrum = Columns("AmmBeniStrum")
            Me.dcQuoAmm = Columns("QuoAmm")
            Me.dcQuoAmmSpe = Columns("QuoAmmSpe")
            Me.dcAccantonamentiR1a = Columns("AccantonamentiR1a")
            Me.dcDiCuiEsclCred = Columns("DiCuiEsclCred")
            Me.dcDiCuiPerdCred = Columns("DiCuiPerdCred")
            Me.dcOneriDiversi = Columns("OneriDiversi")
            Me.dcAltriCompNegDiCui = Columns("AltriCompNegDiCui")
            Me.dcGestioneFinCalc = Columns("GestioneFinCalc")
            Me.dcInteressiFinCalc = Columns("InteressiFinCalc")
            Me.dcReddito = Columns("Reddito")
            Me.dcQuadratura = Columns("Quadratura")
            Me.dcValBeniStr = Columns("ValBeniStr")
            Me.dcBeniLocFin = Columns("BeniLocFin")
            Me.dcAltriBeniStrum = Columns("AltriBeniStrum")
            Me.dcCompPosZ901 = Columns("CompPosZ901")
            Me.dcCompPosZ902 = Columns("CompPosZ902")
            Me.dcCompPosZ903 = Columns("CompPosZ903")
            Me.dcCompPosZ904 = Columns("CompPosZ904")
            Me.dcMaggFiscali = Columns("MaggFiscali")
            Me.dcTrasfAzienda = Columns("TrasfAzienda")
            Me.dcMinusvRistr = Columns("MinusvRistr")
            Me.dcAccTFR = Columns("AccTFR")
            Me.dcOneriTasse = Columns("OneriTasse")
            ' FlagComp and EsenteIva sit between two Int64 blocks. Binding by name means only
            ' their names matter here, not their positions among the columns.
            Me.dcFlagComp = Columns("FlagComp")
            Me.dcEsenteIva = Columns("EsenteIva")
            Me.dcVolAff = Columns("VolAff")
            Me.dcAltreOp = Columns("AltreOp")
            Me.dcIva = Columns("Iva")
            Me.dcIvaDiCuiAnniPrec = Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = Columns("IvaDiCuiAnnoCorr")
            Me.dcIvaIntrattenimento = Columns("IvaIntrattenimento")
            Me.dcAltraIva = Columns("AltraIva")
            Me.dcF32_StudiB = Columns("F32_StudiB")
            Me.dcF35_StudiC = Columns("F35_StudiC")
            Me.dcSplitPayment = Columns("SplitPayment")
            Me.dcTotCompPosNeg = Columns("TotCompPosNeg")
            ' Lookup by name does not check DataType. A merged column of another type under this
            ' name would still be bound to the Int16 flag field.
            Me.dcOneriTasse_Flag = Columns("OneriTasse_Flag")
            Me.dcDiCuiEsclCred_Flag = Columns("DiCuiEsclCred_Flag")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            ' Only stores a reference and changes no column property. Sys_Identity keeps the
            ' auto-increment settings of whichever schema created the column.
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Adds the columns in this order, which fixes their ordinals. The Int64 amount columns
        ''' hold whole numbers only, within about ±9.2 × 10^18. String columns with a MaxLength
        ''' reject a longer value with ArgumentException when it is set.
        ''' </summary>
        Private Sub InitClass()

            ' Single character: "X" is accepted, while "XY" is rejected.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit is set before Columns.Add. MaxLength is written into the XSD that
            ' WriteXmlSchema produces, so it comes back through the deserialization constructor.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add assigns the next ordinal. FLAG gets 0, so Columns(0) and Me(0) on a row
            ' both refer to this column.
            Columns.Add(Me.dcFLAG)

            ' The third constructor argument, Nothing, means no expression. Every column in this
            ' method stores what is written to it, and none is computed from others. Element
            ' mapping writes each value as a child element in WriteXml.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters at most: "ABCDEF" is accepted, while a seventh character makes the
            ' assignment throw ArgumentException. DatVar gets ordinal 1.
            Me.dcDatVar.MaxLength = 6
            Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most: "ABCD" fits and "ABCDE" is rejected. OraVar gets ordinal 2.
            Me.dcOraVar.MaxLength = 4
            Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character, the same limit as FLAG. FlagEdit gets ordinal 3.
            Me.dcFlagEdit.MaxLength = 1
            Columns.Add(Me.dcFlagEdit)

            ' First of three columns flagged with the extended property "PK". ADO.NET itself
            ' ignores extended properties. The enforced key is the unique constraint at the
            ' end of this method, which also covers Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters, one more than the other two "Chiave" key columns allow.
            ' ChiavePadreDic gets ordinal 4 and is the first value FindByKey expects.
            Me.dcChiavePadreDic.MaxLength = 4
            ' Only the three "Chiave" columns carry this entry. Sys_NumArc and Sys_Identity belong
            ' to the enforced key without it, so code that collects key columns through "PK" finds
            ' three columns, not five.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters: "ABC" fits and "ABCD" is rejected. Ordinal 5.
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Same three-character limit as ChiavePadreCustom. ChiaveCustom gets ordinal 6.
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveCustom)

            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ForzaDati, ordinal 7, is the last string column before the long Int64 block.
            Me.dcForzaDati.MaxLength = 1
            Columns.Add(Me.dcForzaDati)

            ' First of the Int64 amount columns. None has a default, so a new row holds DBNull
            ' in each until it is set.
            Me.dcRicavi_Tot = New DataColumn("Ricavi_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Ricavi_Tot gets ordinal 8. The Int64 block runs from here to OneriTasse at ordinal
            ' 71, sixty-four columns in all, before FlagComp interrupts it.
            Columns.Add(Me.dcRicavi_Tot)

            Me.dcAggi = New DataColumn("Aggi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAggi)

            Me.dcRicavi = New DataColumn("Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Ricavi is a separate stored column from Ricavi_Tot. With no expressions, setting
            ' Ricavi to 100 and Aggi to 20 leaves Ricavi_Tot as it was.
            Columns.Add(Me.dcRicavi)

            Me.dcAltriProv_DiCui = New DataColumn("AltriProv_DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriProv_DiCui)

            Me.dcAltriProv_Ricavi = New DataColumn("AltriProv_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriProv_Ricavi)

            Me.dcAltriProv = New DataColumn("AltriProv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriProv)

            Me.dcLavInterni = New DataColumn("LavInterni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcLavInterni)

            Me.dcRecTreTer = New DataColumn("RecTreTer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRecTreTer)

            Me.dcAltriProvPosFab = New DataColumn("AltriProvPosFab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriProvPosFab)

            Me.dcAltriProvPos = New DataColumn("AltriProvPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriProvPos)

            Me.dcAltriProvPosTot = New DataColumn("AltriProvPosTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AltriProvPosTot, ordinal 18, is stored like any other column. Nothing here sums
            ' AltriProvPosFab and AltriProvPos into it.
            Columns.Add(Me.dcAltriProvPosTot)

            Me.dcEsIniOpere = New DataColumn("EsIniOpere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcEsIniOpere)

            Me.dcRimFinOpere = New DataColumn("RimFinOpere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRimFinOpere)

            Me.dcEsIniMerci_TotTot = New DataColumn("EsIniMerci_TotTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EsIniMerci_TotTot (ordinal 21) and EsIniMerci_Tot (ordinal 23) are independent
            ' columns with no link between them in this class.
            Columns.Add(Me.dcEsIniMerci_TotTot)

            Me.dcEsistenzeIniAggi = New DataColumn("EsistenzeIniAggi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcEsistenzeIniAggi)

            Me.dcEsIniMerci_Tot = New DataColumn("EsIniMerci_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcEsIniMerci_Tot)

            Me.dcRimFinMerci_TotTot = New DataColumn("RimFinMerci_TotTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRimFinMerci_TotTot)

            Me.dcRimanenzeFinAggi = New DataColumn("RimanenzeFinAggi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRimanenzeFinAggi)

            Me.dcRimFinMerci_Tot = New DataColumn("RimFinMerci_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcRimFinMerci_Tot)

            Me.dcCostiMaterie = New DataColumn("CostiMaterie", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostiMaterie gets ordinal 27. CostiMaterie_Tot at ordinal 29 is a separate cell.
            Columns.Add(Me.dcCostiMaterie)

            Me.dcCostiAggi = New DataColumn("CostiAggi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCostiAggi)

            Me.dcCostiMaterie_Tot = New DataColumn("CostiMaterie_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCostiMaterie_Tot)

            Me.dcCostiServizi_Tot = New DataColumn("CostiServizi_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCostiServizi_Tot)

            Me.dcBeniAggFissoDistr = New DataColumn("BeniAggFissoDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcBeniAggFissoDistr)

            Me.dcCostiServizi = New DataColumn("CostiServizi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCostiServizi)

            Me.dcSpeAcqMerciR2 = New DataColumn("SpeAcqMerciR2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeAcqMerciR2)

            Me.dcSpeAcqServizi = New DataColumn("SpeAcqServizi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeAcqServizi)

            Me.dcSpeAcqServiziCalc = New DataColumn("SpeAcqServiziCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Columns whose names end in Calc, such as this one at ordinal 35, have no expression
            ' either. Their values come only from whatever code writes them.
            Columns.Add(Me.dcSpeAcqServiziCalc)

            Me.dcAltriCostiServCalc = New DataColumn("AltriCostiServCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriCostiServCalc)

            Me.dcCanoniImmo = New DataColumn("CanoniImmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCanoniImmo)

            Me.dcLocNoFin = New DataColumn("LocNoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcLocNoFin)

            Me.dcCanoni = New DataColumn("Canoni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCanoni)

            Me.dcAltriCostiBeniTerzi = New DataColumn("AltriCostiBeniTerzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriCostiBeniTerzi)

            Me.dcCostoGodi = New DataColumn("CostoGodi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCostoGodi)

            Me.dcSpeseLavDipR2 = New DataColumn("SpeseLavDipR2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeseLavDipR2)

            Me.dcSpeseLavDipR4 = New DataColumn("SpeseLavDipR4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeseLavDipR4)

            Me.dcSpeTrasCorr = New DataColumn("SpeTrasCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeTrasCorr)

            Me.dcSpeseLavDipR1a = New DataColumn("SpeseLavDipR1a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeseLavDipR1a)

            Me.dcSpeseLavDip = New DataColumn("SpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSpeseLavDip)

            Me.dcSpeseBeni516 = New DataColumn("SpeseBeni516", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Ordinal 47. The digits belong to the column name only and impose no length or range.
            ' The column is a plain Int64.
            Columns.Add(Me.dcSpeseBeni516)

            Me.dcAmmBeniStrum = New DataColumn("AmmBeniStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAmmBeniStrum)

            Me.dcQuoAmm = New DataColumn("QuoAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcQuoAmm)

            Me.dcQuoAmmSpe = New DataColumn("QuoAmmSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcQuoAmmSpe)

            Me.dcAccantonamentiR1a = New DataColumn("AccantonamentiR1a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAccantonamentiR1a)

            Me.dcDiCuiEsclCred = New DataColumn("DiCuiEsclCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcDiCuiEsclCred)

            Me.dcDiCuiPerdCred = New DataColumn("DiCuiPerdCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcDiCuiPerdCred)

            Me.dcOneriDiversi = New DataColumn("OneriDiversi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcOneriDiversi)

            Me.dcAltriCompNegDiCui = New DataColumn("AltriCompNegDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriCompNegDiCui)

            Me.dcGestioneFinCalc = New DataColumn("GestioneFinCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcGestioneFinCalc)

            Me.dcInteressiFinCalc = New DataColumn("InteressiFinCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcInteressiFinCalc)

            Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Reddito gets ordinal 58.
            Columns.Add(Me.dcReddito)

            Me.dcQuadratura = New DataColumn("Quadratura", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Quadratura, ordinal 59, is a stored value like the rest. No check in this class
            ' compares it with other columns.
            Columns.Add(Me.dcQuadratura)

            Me.dcValBeniStr = New DataColumn("ValBeniStr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcValBeniStr)

            Me.dcBeniLocFin = New DataColumn("BeniLocFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcBeniLocFin)

            Me.dcAltriBeniStrum = New DataColumn("AltriBeniStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltriBeniStrum)

            Me.dcCompPosZ901 = New DataColumn("CompPosZ901", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The four CompPosZ columns take ordinals 63 to 66, in numeric order.
            Columns.Add(Me.dcCompPosZ901)

            Me.dcCompPosZ902 = New DataColumn("CompPosZ902", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCompPosZ902)

            Me.dcCompPosZ903 = New DataColumn("CompPosZ903", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCompPosZ903)

            Me.dcCompPosZ904 = New DataColumn("CompPosZ904", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCompPosZ904)

            Me.dcMaggFiscali = New DataColumn("MaggFiscali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcMaggFiscali)

            Me.dcTrasfAzienda = New DataColumn("TrasfAzienda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcTrasfAzienda)

            Me.dcMinusvRistr = New DataColumn("MinusvRistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcMinusvRistr)

            Me.dcAccTFR = New DataColumn("AccTFR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAccTFR)

            Me.dcOneriTasse = New DataColumn("OneriTasse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' OneriTasse, ordinal 71, closes the first Int64 block. Its Int16 companion
            ' OneriTasse_Flag is a separate column further down.
            Columns.Add(Me.dcOneriTasse)

            ' FlagComp and EsenteIva are one-character strings, unlike the Int16 flags further
            ' down.
            Me.dcFlagComp = New DataColumn("FlagComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagComp takes ordinal 72 and EsenteIva takes 73. Both are typed String, so their
            ' row properties use GetFieldString instead of the Int64 helpers.
            Me.dcFlagComp.MaxLength = 1
            Columns.Add(Me.dcFlagComp)

            Me.dcEsenteIva = New DataColumn("EsenteIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsenteIva.MaxLength = 1
            Columns.Add(Me.dcEsenteIva)

            Me.dcVolAff = New DataColumn("VolAff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VolAff at ordinal 74 starts the second Int64 block, which ends with TotCompPosNeg at
            ' ordinal 84: eleven columns.
            Columns.Add(Me.dcVolAff)

            Me.dcAltreOp = New DataColumn("AltreOp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltreOp)

            Me.dcIva = New DataColumn("Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcIva)

            Me.dcIvaDiCuiAnniPrec = New DataColumn("IvaDiCuiAnniPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcIvaDiCuiAnniPrec)

            Me.dcIvaDiCuiAnnoCorr = New DataColumn("IvaDiCuiAnnoCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcIvaDiCuiAnnoCorr)

            Me.dcIvaIntrattenimento = New DataColumn("IvaIntrattenimento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcIvaIntrattenimento)

            Me.dcAltraIva = New DataColumn("AltraIva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcAltraIva)

            Me.dcF32_StudiB = New DataColumn("F32_StudiB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcF32_StudiB)

            Me.dcF35_StudiC = New DataColumn("F35_StudiC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcF35_StudiC)

            Me.dcSplitPayment = New DataColumn("SplitPayment", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcSplitPayment)

            Me.dcTotCompPosNeg = New DataColumn("TotCompPosNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotCompPosNeg, ordinal 84, is the last Int64 column. That makes seventy-five Int64
            ' columns in all.
            Columns.Add(Me.dcTotCompPosNeg)

            ' Int16 flag columns, ranging from -32768 to 32767. They have no default and allow
            ' DBNull.
            Me.dcOneriTasse_Flag = New DataColumn("OneriTasse_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' OneriTasse_Flag gets ordinal 85 and DiCuiEsclCred_Flag gets 86.
            Columns.Add(Me.dcOneriTasse_Flag)

            Me.dcDiCuiEsclCred_Flag = New DataColumn("DiCuiEsclCred_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcDiCuiEsclCred_Flag)

            ' Part of the unique key below, so once the key is set this column rejects DBNull
            ' like the other key columns.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc, ordinal 87, allows three characters: "001" fits and "0001" is rejected.
            Me.dcSys_NumArc.MaxLength = 3
            Columns.Add(Me.dcSys_NumArc)

            ' New rows are numbered 1, 2, 3 and so on in steps of 1. Because the number is
            ' part of the unique key, two rows with equal values in the other four key columns
            ' still differ.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Set explicitly, even though the primary key added at the end would also forbid
            ' DBNull. AutoIncrement fills the value anyway, so a row from NewRow already holds
            ' one.
            Me.dcSys_Identity.AllowDBNull = False
            ' AutoIncrement needs an integer DataType. Int32 here caps the numbers at
            ' 2,147,483,647.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity gets ordinal 88.
            Columns.Add(Me.dcSys_Identity)

            ' Must hold a value before a row is added; a row with DBNull here is rejected with
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic gets ordinal 89, the last of the ninety columns. The unique key that
            ' follows may only reference columns already in this collection, which is why it is
            ' created after every Columns.Add.
            Columns.Add(Me.dcSys_NumDic)
            ' isPrimaryKey True makes these five columns the table's PrimaryKey, which
            ' Rows.Find in FindByKey requires. It also makes each of the five reject DBNull. A
            ' row whose five values equal another row's throws ConstraintException on add or
            ' change while constraints are enforced. String key values compare according to
            ' the table's CaseSensitive setting, which is not set here.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_244", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' Each column accessor returns the field bound by InitClass or InitVars. It is Nothing
        ''' if the column was absent when InitVars ran.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' FLAG is ordinal 0 in a table built by InitClass. In a rebuilt table, the ordinal
                ' is whatever position the merged schema gave it.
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
                ' Returns the same DataColumn object the unique key holds. In a table built by
                ' InitClass it is therefore reference-equal to PrimaryKey(0).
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

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property Ricavi_TotColumn() As DataColumn
            Get
                ' Useful where a DataColumn is needed rather than a name. For example,
                ' DataRow.IsNull(Ricavi_TotColumn) tests for DBNull before the value is read
                ' through the typed property.
                Return Me.dcRicavi_Tot
            End Get
        End Property

        Public ReadOnly Property AggiColumn() As DataColumn
            Get
                Return Me.dcAggi
            End Get
        End Property

        Public ReadOnly Property RicaviColumn() As DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property

        Public ReadOnly Property AltriProv_DiCuiColumn() As DataColumn
            Get
                Return Me.dcAltriProv_DiCui
            End Get
        End Property

        Public ReadOnly Property AltriProv_RicaviColumn() As DataColumn
            Get
                Return Me.dcAltriProv_Ricavi
            End Get
        End Property

        Public ReadOnly Property AltriProvColumn() As DataColumn
            Get
                Return Me.dcAltriProv
            End Get
        End Property

        Public ReadOnly Property LavInterniColumn() As DataColumn
            Get
                Return Me.dcLavInterni
            End Get
        End Property

        Public ReadOnly Property RecTreTerColumn() As DataColumn
            Get
                Return Me.dcRecTreTer
            End Get
        End Property

        Public ReadOnly Property AltriProvPosFabColumn() As DataColumn
            Get
                Return Me.dcAltriProvPosFab
            End Get
        End Property

        Public ReadOnly Property AltriProvPosColumn() As DataColumn
            Get
                Return Me.dcAltriProvPos
            End Get
        End Property

        Public ReadOnly Property AltriProvPosTotColumn() As DataColumn
            Get
                Return Me.dcAltriProvPosTot
            End Get
        End Property

        Public ReadOnly Property EsIniOpereColumn() As DataColumn
            Get
                Return Me.dcEsIniOpere
            End Get
        End Property

        Public ReadOnly Property RimFinOpereColumn() As DataColumn
            Get
                Return Me.dcRimFinOpere
            End Get
        End Property

        Public ReadOnly Property EsIniMerci_TotTotColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_TotTot
            End Get
        End Property

        Public ReadOnly Property EsistenzeIniAggiColumn() As DataColumn
            Get
                Return Me.dcEsistenzeIniAggi
            End Get
        End Property

        Public ReadOnly Property EsIniMerci_TotColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_Tot
            End Get
        End Property

        Public ReadOnly Property RimFinMerci_TotTotColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_TotTot
            End Get
        End Property

        Public ReadOnly Property RimanenzeFinAggiColumn() As DataColumn
            Get
                Return Me.dcRimanenzeFinAggi
            End Get
        End Property

        Public ReadOnly Property RimFinMerci_TotColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_Tot
            End Get
        End Property

        Public ReadOnly Property CostiMaterieColumn() As DataColumn
            Get
                Return Me.dcCostiMaterie
            End Get
        End Property

        Public ReadOnly Property CostiAggiColumn() As DataColumn
            Get
                Return Me.dcCostiAggi
            End Get
        End Property

        Public ReadOnly Property CostiMaterie_TotColumn() As DataColumn
            Get
                Return Me.dcCostiMaterie_Tot
            End Get
        End Property

        Public ReadOnly Property CostiServizi_TotColumn() As DataColumn
            Get
                Return Me.dcCostiServizi_Tot
            End Get
        End Property

        Public ReadOnly Property BeniAggFissoDistrColumn() As DataColumn
            Get
                Return Me.dcBeniAggFissoDistr
            End Get
        End Property

        Public ReadOnly Property CostiServiziColumn() As DataColumn
            Get
                Return Me.dcCostiServizi
            End Get
        End Property

        Public ReadOnly Property SpeAcqMerciR2Column() As DataColumn
            Get
                Return Me.dcSpeAcqMerciR2
            End Get
        End Property

        Public ReadOnly Property SpeAcqServiziColumn() As DataColumn
            Get
                Return Me.dcSpeAcqServizi
            End Get
        End Property

        Public ReadOnly Property SpeAcqServiziCalcColumn() As DataColumn
            Get
                Return Me.dcSpeAcqServiziCalc
            End Get
        End Property

        Public ReadOnly Property AltriCostiServCalcColumn() As DataColumn
            Get
                Return Me.dcAltriCostiServCalc
            End Get
        End Property

        Public ReadOnly Property CanoniImmoColumn() As DataColumn
            Get
                Return Me.dcCanoniImmo
            End Get
        End Property

        Public ReadOnly Property LocNoFinColumn() As DataColumn
            Get
                Return Me.dcLocNoFin
            End Get
        End Property

        Public ReadOnly Property CanoniColumn() As DataColumn
            Get
                Return Me.dcCanoni
            End Get
        End Property

        Public ReadOnly Property AltriCostiBeniTerziColumn() As DataColumn
            Get
                Return Me.dcAltriCostiBeniTerzi
            End Get
        End Property

        Public ReadOnly Property CostoGodiColumn() As DataColumn
            Get
                Return Me.dcCostoGodi
            End Get
        End Property

        Public ReadOnly Property SpeseLavDipR2Column() As DataColumn
            Get
                Return Me.dcSpeseLavDipR2
            End Get
        End Property

        Public ReadOnly Property SpeseLavDipR4Column() As DataColumn
            Get
                Return Me.dcSpeseLavDipR4
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrColumn() As DataColumn
            Get
                Return Me.dcSpeTrasCorr
            End Get
        End Property

        Public ReadOnly Property SpeseLavDipR1aColumn() As DataColumn
            Get
                Return Me.dcSpeseLavDipR1a
            End Get
        End Property

        Public ReadOnly Property SpeseLavDipColumn() As DataColumn
            Get
                Return Me.dcSpeseLavDip
            End Get
        End Property

        Public ReadOnly Property SpeseBeni516Column() As DataColumn
            Get
                Return Me.dcSpeseBeni516
            End Get
        End Property

        Public ReadOnly Property AmmBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAmmBeniStrum
            End Get
        End Property

        Public ReadOnly Property QuoAmmColumn() As DataColumn
            Get
                Return Me.dcQuoAmm
            End Get
        End Property

        Public ReadOnly Property QuoAmmSpeColumn() As DataColumn
            Get
                Return Me.dcQuoAmmSpe
            End Get
        End Property

        Public ReadOnly Property AccantonamentiR1aColumn() As DataColumn
            Get
                Return Me.dcAccantonamentiR1a
            End Get
        End Property

        Public ReadOnly Property DiCuiEsclCredColumn() As DataColumn
            Get
                Return Me.dcDiCuiEsclCred
            End Get
        End Property

        Public ReadOnly Property DiCuiPerdCredColumn() As DataColumn
            Get
                Return Me.dcDiCuiPerdCred
            End Get
        End Property

        Public ReadOnly Property OneriDiversiColumn() As DataColumn
            Get
                Return Me.dcOneriDiversi
            End Get
        End Property

        Public ReadOnly Property AltriCompNegDiCuiColumn() As DataColumn
            Get
                Return Me.dcAltriCompNegDiCui
            End Get
        End Property

        Public ReadOnly Property GestioneFinCalcColumn() As DataColumn
            Get
                Return Me.dcGestioneFinCalc
            End Get
        End Property

        Public ReadOnly Property InteressiFinCalcColumn() As DataColumn
            Get
                Return Me.dcInteressiFinCalc
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property

        Public ReadOnly Property QuadraturaColumn() As DataColumn
            Get
                Return Me.dcQuadratura
            End Get
        End Property

        Public ReadOnly Property ValBeniStrColumn() As DataColumn
            Get
                Return Me.dcValBeniStr
            End Get
        End Property

        Public ReadOnly Property BeniLocFinColumn() As DataColumn
            Get
                Return Me.dcBeniLocFin
            End Get
        End Property

        Public ReadOnly Property AltriBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAltriBeniStrum
            End Get
        End Property

        Public ReadOnly Property CompPosZ901Column() As DataColumn
            Get
                Return Me.dcCompPosZ901
            End Get
        End Property

        Public ReadOnly Property CompPosZ902Column() As DataColumn
            Get
                Return Me.dcCompPosZ902
            End Get
        End Property

        Public ReadOnly Property CompPosZ903Column() As DataColumn
            Get
                Return Me.dcCompPosZ903
            End Get
        End Property

        Public ReadOnly Property CompPosZ904Column() As DataColumn
            Get
                Return Me.dcCompPosZ904
            End Get
        End Property

        Public ReadOnly Property MaggFiscaliColumn() As DataColumn
            Get
                Return Me.dcMaggFiscali
            End Get
        End Property

        Public ReadOnly Property TrasfAziendaColumn() As DataColumn
            Get
                Return Me.dcTrasfAzienda
            End Get
        End Property

        Public ReadOnly Property MinusvRistrColumn() As DataColumn
            Get
                Return Me.dcMinusvRistr
            End Get
        End Property

        Public ReadOnly Property AccTFRColumn() As DataColumn
            Get
                Return Me.dcAccTFR
            End Get
        End Property

        Public ReadOnly Property OneriTasseColumn() As DataColumn
            Get
                Return Me.dcOneriTasse
            End Get
        End Property

        Public ReadOnly Property FlagCompColumn() As DataColumn
            Get
                Return Me.dcFlagComp
            End Get
        End Property

        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcEsenteIva
            End Get
        End Property

        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return Me.dcVolAff
            End Get
        End Property

        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return Me.dcAltreOp
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return Me.dcIva
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property IvaIntrattenimentoColumn() As DataColumn
            Get
                Return Me.dcIvaIntrattenimento
            End Get
        End Property

        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return Me.dcAltraIva
            End Get
        End Property

        Public ReadOnly Property F32_StudiBColumn() As DataColumn
            Get
                Return Me.dcF32_StudiB
            End Get
        End Property

        Public ReadOnly Property F35_StudiCColumn() As DataColumn
            Get
                Return Me.dcF35_StudiC
            End Get
        End Property

        Public ReadOnly Property SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcSplitPayment
            End Get
        End Property

        Public ReadOnly Property TotCompPosNegColumn() As DataColumn
            Get
                Return Me.dcTotCompPosNeg
            End Get
        End Property

        Public ReadOnly Property OneriTasse_FlagColumn() As DataColumn
            Get
                ' The column's DataType is Int16. Callers that bind it elsewhere receive Int16
                ' values, not Int32.
                Return Me.dcOneriTasse_Flag
            End Get
        End Property

        Public ReadOnly Property DiCuiEsclCred_FlagColumn() As DataColumn
            Get
                Return Me.dcDiCuiEsclCred_Flag
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                ' Sys_NumArc is the fourth of the five key columns, in the order FindByKey
                ' expects.
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' For a table built by InitClass, AutoIncrementSeed and AutoIncrementStep read
                ' through this column are both 1. A rebuilt table reports whatever its schema
                ' carried.
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                ' Sys_NumDic is not part of the key, yet its AllowDBNull is False. Callers can
                ' read that through this column before adding a row.
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: add three rows and accept them, then call Delete on one without
                ' AcceptChanges. Count is 3; after AcceptChanges it is 2.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based position in Rows; rows marked Deleted are included. An index outside 0 to
        ''' Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_244Row
            Get
                ' The CType holds for every row, because NewRowFromBuilder creates nothing but
                ' _760_244Row.
                Return CType(Me.Rows(index), _760_244Row)
            End Get
        End Property


        ''' <summary>
        ''' MyBase.Clone builds a new table with copies of the columns and no rows. The fields
        ''' must be rebound to those copies, or accessors on the clone's rows would index them
        ''' with this table's columns and fail.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone creates the copy with this table's runtime type, so the CType to
            ' _760_244DataTable succeeds.
            Dim dt As _760_244DataTable = CType(MyBase.Clone, _760_244DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's schema; it is not in the table until
        ''' Add_760_244Row. ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and
        ''' Sys_NumDic must be set before adding, since they reject DBNull.
        ''' </summary>
        Public Function New_760_244Row() As _760_244Row
            ' NewRow calls NewRowFromBuilder and fills defaults, including the next Sys_Identity
            ' counter value. A row that is never added still uses up its number, so gaps such as
            ' 1, 2, 4 can appear.
            Return CType(Me.NewRow, _760_244Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
        ''' deletion is left for change tracking.
        ''' </summary>
        Public Sub Remove_760_244Row(ByVal row As _760_244Row)
            ' Example: with three rows, removing one drops Count to 2 at once, whereas Delete
            ' would keep it at 3 until AcceptChanges.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from New_760_244Row of this table. A row already in a table, or
        ''' one created by another table, is rejected with ArgumentException. Duplicate keys and
        ''' DBNull in required columns are also rejected here.
        ''' </summary>
        Public Sub Add_760_244Row(ByVal row As _760_244Row)
            ' Example: two rows whose key values are "A001", "B01", "C01", "001" and a
            ' Sys_Identity set by hand to 5 cannot both be added. The second Add throws
            ' ConstraintException while constraints are enforced.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so each item is a _760_244Row. Changing the table during the loop
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields Object items. A For Each whose loop variable is typed
            ' _760_244Row gets typed rows, and the cast succeeds because every row is one.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes every row this table creates, whether through NewRow, Load or Merge, a
        ''' _760_244Row. The casts in Item and FindByKey rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder is supplied by DataTable itself. The row constructor reads Me.Table from
            ' it and caches this table.
            Return New _760_244Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the element type for the row arrays it builds, such as the result of
        ''' Select, matching the rows NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Must stay in step with NewRowFromBuilder. Changing one without the other would make
            ' row arrays and the rows actually created disagree in type.
            Return GetType(_760_244Row)
        End Function

        ''' <summary>
        ''' Values must follow the order of the unique key: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches. Throws
        ''' MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_244Row
            ' Rows.Find needs one value per PrimaryKey column, in key order, and this array always
            ' has five. Example: FindByKey("A001", "B01", "C01", "001", 7) returns the row holding
            ' exactly those values, or Nothing.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_244Row)
        End Function
    End Class


    ''' <summary>
    ''' Typed row. Each property reads the current value through the row indexer and hands it to
    ''' a base-class helper. Each write goes through the base SetField, passing the current
    ''' value, the new value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_244Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Owning table, cached once. A row never changes tables, so the reference stays valid
        ''' for the row's life.
        ''' </summary>
        Private dt760_244 As _760_244DataTable


        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor takes the owning table from the builder, which is why Me.Table
            ' can be read on the next line.
            MyBase.New(rb)
            ' The cast succeeds because only _760_244DataTable.NewRowFromBuilder creates these
            ' rows.
            Me.dt760_244 = CType(Me.Table, _760_244DataTable)

        End Sub


        ''' <summary>
        ''' String columns are read by GetFieldString. On a row marked Deleted, the indexer
        ''' throws DeletedRowInaccessibleException before the helper runs; the same applies to
        ''' every property below.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The indexer checks that the column belongs to this row's table and throws
                ' ArgumentException otherwise. That is why Clone must rebind the column fields
                ' before rows of the clone are read.
                Return GetFieldString(Me(Me.dt760_244.FLAGColumn), Me.dt760_244.FLAGColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' Me(...) is evaluated before SetField is entered. On a row whose table lacks
                ' FLAG, that read throws ArgumentNullException before any write is attempted.
                SetField(Me(Me.dt760_244.FLAGColumn), value, Me.dt760_244.FLAGColumn.ColumnName)
            End Set

        End Property

        Public Property DatVar() As String
            Get
                ' While the row is being edited after BeginEdit, the indexer returns the proposed
                ' value. This read therefore sees an edit in progress before EndEdit.
                Return GetFieldString(Me(Me.dt760_244.DatVarColumn), Me.dt760_244.DatVarColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' A value longer than six characters is refused by the column's MaxLength set in
                ' InitClass.
                SetField(Me(Me.dt760_244.DatVarColumn), value, Me.dt760_244.DatVarColumn.ColumnName)
            End Set

        End Property

        Public Property OraVar() As String
            Get
                ' ColumnName is read from the bound column on every call, so it is "OraVar" for a
                ' table built by InitClass.
                Return GetFieldString(Me(Me.dt760_244.OraVarColumn), Me.dt760_244.OraVarColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' OraVar accepts at most four characters, so "12345" is refused once it reaches
                ' the column.
                SetField(Me(Me.dt760_244.OraVarColumn), value, Me.dt760_244.OraVarColumn.ColumnName)
            End Set

        End Property

        Public Property FlagEdit() As String
            Get
                ' The indexer returns DBNull.Value when the cell was never set. GetFieldString
                ' decides what String comes back in that case.
                Return GetFieldString(Me(Me.dt760_244.FlagEditColumn), Me.dt760_244.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' FlagEdit is limited to one character, like FLAG.
                SetField(Me(Me.dt760_244.FlagEditColumn), value, Me.dt760_244.FlagEditColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Key column. Changing it on a row already in the table re-checks the five-column key
        ''' and throws ConstraintException on a duplicate.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                ' First of the five values FindByKey expects, with a four-character limit.
                Return GetFieldString(Me(Me.dt760_244.ChiavePadreDicColumn), Me.dt760_244.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_244.ChiavePadreDicColumn), value, Me.dt760_244.ChiavePadreDicColumn.ColumnName)
            End Set

        End Property

        Public Property ChiavePadreCustom() As String
            Get
                ' On a row in the table this key cell never holds DBNull, because the primary key
                ' forbids it. On a detached row from New_760_244Row it stays DBNull until set.
                Return GetFieldString(Me(Me.dt760_244.ChiavePadreCustomColumn), Me.dt760_244.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' Key column with a three-character limit: "ABCD" is refused.
                SetField(Me(Me.dt760_244.ChiavePadreCustomColumn), value, Me.dt760_244.ChiavePadreCustomColumn.ColumnName)
            End Set

        End Property

        Public Property ChiaveCustom() As String
            Get
                ' Like ChiavePadreCustom: a key column that can hold DBNull only on a row not yet
                ' added.
                Return GetFieldString(Me(Me.dt760_244.ChiaveCustomColumn), Me.dt760_244.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' Changing this value on an added row re-checks the five-column key. A clash with
                ' another row throws ConstraintException while constraints are enforced.
                SetField(Me(Me.dt760_244.ChiaveCustomColumn), value, Me.dt760_244.ChiaveCustomColumn.ColumnName)
            End Set

        End Property

        Public Property ForzaDati() As String
            Get
                ' ForzaDati holds at most one character and is not part of the key.
                Return GetFieldString(Me(Me.dt760_244.ForzaDatiColumn), Me.dt760_244.ForzaDatiColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dt760_244.ForzaDatiColumn), value, Me.dt760_244.ForzaDatiColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Amount properties come in pairs. This one reads with bolNegative False, and the
        ''' read-only overload below passes the caller's bolNegative to GetFieldlong unchanged.
        ''' </summary>
        Public Property Ricavi_Tot() As Int64
            Get
                ' Reads ordinal 8 in a table built by InitClass. Me(8) would return the same cell
                ' as Me(Ricavi_TotColumn).
                Return GetFieldlong(Me(Me.dt760_244.Ricavi_TotColumn), Me.dt760_244.Ricavi_TotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                ' The Int64 parameter matches the column's DataType, so any value the property
                ' accepts fits the column without narrowing.
                SetField(Me(Me.dt760_244.Ricavi_TotColumn), value, Me.dt760_244.Ricavi_TotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Ricavi_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                ' Ricavi_Tot(False) returns exactly what Ricavi_Tot returns, since the property
                ' above also passes False. Only True can change the result, depending on
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_244.Ricavi_TotColumn), Me.dt760_244.Ricavi_TotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Aggi() As Int64
            Get
                ' Like every amount column, Aggi has no default. On a new row the indexer returns
                ' DBNull.Value until a value is stored.
                Return GetFieldlong(Me(Me.dt760_244.AggiColumn), Me.dt760_244.AggiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                ' If the row's table was rebuilt from a schema without Aggi, AggiColumn is
                ' Nothing, and the read inside this call throws ArgumentNullException.
                SetField(Me(Me.dt760_244.AggiColumn), value, Me.dt760_244.AggiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Aggi(ByVal bolNegative As Boolean) As Int64
            Get
                ' Read-only: the bolNegative form has no Set, so writes always go through the
                ' parameterless property.
                Return GetFieldlong(Me(Me.dt760_244.AggiColumn), Me.dt760_244.AggiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Ricavi() As Int64
            Get
                ' Ricavi is independent of Ricavi_Tot. Nothing in this row recomputes either one
                ' when the other is set.
                Return GetFieldlong(Me(Me.dt760_244.RicaviColumn), Me.dt760_244.RicaviColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RicaviColumn), value, Me.dt760_244.RicaviColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                ' Overload resolution picks this form when a Boolean argument is given:
                ' Ricavi(True) calls here, while plain Ricavi calls the property above.
                Return GetFieldlong(Me(Me.dt760_244.RicaviColumn), Me.dt760_244.RicaviColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProv_DiCui() As Int64
            Get
                ' AltriProv_DiCui is ordinal 11. Reading it does not touch AltriProv or
                ' AltriProv_Ricavi; each of the three is its own cell.
                Return GetFieldlong(Me(Me.dt760_244.AltriProv_DiCuiColumn), Me.dt760_244.AltriProv_DiCuiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                ' Writes only AltriProv_DiCui. Nothing here keeps it within AltriProv or any other
                ' column.
                SetField(Me(Me.dt760_244.AltriProv_DiCuiColumn), value, Me.dt760_244.AltriProv_DiCuiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProv_DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProv_DiCuiColumn), Me.dt760_244.AltriProv_DiCuiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProv_Ricavi() As Int64
            Get
                ' The cell is found by column object. The name in the second argument plays no
                ' part in locating it.
                Return GetFieldlong(Me(Me.dt760_244.AltriProv_RicaviColumn), Me.dt760_244.AltriProv_RicaviColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriProv_RicaviColumn), value, Me.dt760_244.AltriProv_RicaviColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProv_Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProv_RicaviColumn), Me.dt760_244.AltriProv_RicaviColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProv() As Int64
            Get
                ' AltriProv, ordinal 13, is read from the current version, or from the proposed
                ' one while the row is being edited.
                Return GetFieldlong(Me(Me.dt760_244.AltriProvColumn), Me.dt760_244.AltriProvColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriProvColumn), value, Me.dt760_244.AltriProvColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProv(ByVal bolNegative As Boolean) As Int64
            Get
                ' AltriProv(False) and AltriProv give the same value.
                Return GetFieldlong(Me(Me.dt760_244.AltriProvColumn), Me.dt760_244.AltriProvColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property LavInterni() As Int64
            Get
                ' LavInterni, ordinal 14. IsNull(LavInterniColumn) tells whether the cell holds
                ' DBNull before this getter runs.
                Return GetFieldlong(Me(Me.dt760_244.LavInterniColumn), Me.dt760_244.LavInterniColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.LavInterniColumn), value, Me.dt760_244.LavInterniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LavInterni(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.LavInterniColumn), Me.dt760_244.LavInterniColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property RecTreTer() As Int64
            Get
                ' RecTreTer, ordinal 15. After RejectChanges this getter returns the original
                ' value again, since the indexer reads the current version.
                Return GetFieldlong(Me(Me.dt760_244.RecTreTerColumn), Me.dt760_244.RecTreTerColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RecTreTerColumn), value, Me.dt760_244.RecTreTerColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property RecTreTer(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RecTreTerColumn), Me.dt760_244.RecTreTerColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProvPosFab() As Int64
            Get
                ' AltriProvPosFab, ordinal 16, has no link to AltriProvPosTot in this class.
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosFabColumn), Me.dt760_244.AltriProvPosFabColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriProvPosFabColumn), value, Me.dt760_244.AltriProvPosFabColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProvPosFab(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosFabColumn), Me.dt760_244.AltriProvPosFabColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProvPos() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosColumn), Me.dt760_244.AltriProvPosColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                ' The setter reaches the AltriProvPos cell only through SetField. The column's
                ' Int64 type fixes the range of what can be stored.
                SetField(Me(Me.dt760_244.AltriProvPosColumn), value, Me.dt760_244.AltriProvPosColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProvPos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosColumn), Me.dt760_244.AltriProvPosColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriProvPosTot() As Int64
            Get
                ' Read as stored. It is not the sum of AltriProvPosFab and AltriProvPos unless
                ' whatever writes it makes it so.
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosTotColumn), Me.dt760_244.AltriProvPosTotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriProvPosTotColumn), value, Me.dt760_244.AltriProvPosTotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriProvPosTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriProvPosTotColumn), Me.dt760_244.AltriProvPosTotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EsIniOpere() As Int64
            Get
                ' EsIniOpere, ordinal 19, is read through the column object bound at construction,
                ' or at InitVars for a rebuilt or cloned table.
                Return GetFieldlong(Me(Me.dt760_244.EsIniOpereColumn), Me.dt760_244.EsIniOpereColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.EsIniOpereColumn), value, Me.dt760_244.EsIniOpereColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EsIniOpere(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.EsIniOpereColumn), Me.dt760_244.EsIniOpereColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property RimFinOpere() As Int64
            Get
                ' RimFinOpere, ordinal 20, is a separate cell from EsIniOpere. Setting one leaves
                ' the other unchanged.
                Return GetFieldlong(Me(Me.dt760_244.RimFinOpereColumn), Me.dt760_244.RimFinOpereColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RimFinOpereColumn), value, Me.dt760_244.RimFinOpereColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property RimFinOpere(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RimFinOpereColumn), Me.dt760_244.RimFinOpereColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EsIniMerci_TotTot() As Int64
            Get
                ' EsIniMerci_TotTot, ordinal 21, is separate from EsIniMerci_Tot at ordinal 23.
                Return GetFieldlong(Me(Me.dt760_244.EsIniMerci_TotTotColumn), Me.dt760_244.EsIniMerci_TotTotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.EsIniMerci_TotTotColumn), value, Me.dt760_244.EsIniMerci_TotTotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EsIniMerci_TotTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.EsIniMerci_TotTotColumn), Me.dt760_244.EsIniMerci_TotTotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EsistenzeIniAggi() As Int64
            Get
                ' EsistenzeIniAggi, ordinal 22. A rebuilt table binds it by name, so a schema that
                ' renames the column leaves this getter with Nothing.
                Return GetFieldlong(Me(Me.dt760_244.EsistenzeIniAggiColumn), Me.dt760_244.EsistenzeIniAggiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.EsistenzeIniAggiColumn), value, Me.dt760_244.EsistenzeIniAggiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EsistenzeIniAggi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.EsistenzeIniAggiColumn), Me.dt760_244.EsistenzeIniAggiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property EsIniMerci_Tot() As Int64
            Get
                ' EsIniMerci_Tot, ordinal 23. Reading it never changes EsIniMerci_TotTot.
                Return GetFieldlong(Me(Me.dt760_244.EsIniMerci_TotColumn), Me.dt760_244.EsIniMerci_TotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.EsIniMerci_TotColumn), value, Me.dt760_244.EsIniMerci_TotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EsIniMerci_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.EsIniMerci_TotColumn), Me.dt760_244.EsIniMerci_TotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property RimFinMerci_TotTot() As Int64
            Get
                ' RimFinMerci_TotTot, ordinal 24, pairs by name with RimFinMerci_Tot at ordinal
                ' 26, but no code here relates the two.
                Return GetFieldlong(Me(Me.dt760_244.RimFinMerci_TotTotColumn), Me.dt760_244.RimFinMerci_TotTotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RimFinMerci_TotTotColumn), value, Me.dt760_244.RimFinMerci_TotTotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property RimFinMerci_TotTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RimFinMerci_TotTotColumn), Me.dt760_244.RimFinMerci_TotTotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property RimanenzeFinAggi() As Int64
            Get
                ' RimanenzeFinAggi, ordinal 25. The cell stays DBNull on a new row until something
                ' stores a value.
                Return GetFieldlong(Me(Me.dt760_244.RimanenzeFinAggiColumn), Me.dt760_244.RimanenzeFinAggiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RimanenzeFinAggiColumn), value, Me.dt760_244.RimanenzeFinAggiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property RimanenzeFinAggi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RimanenzeFinAggiColumn), Me.dt760_244.RimanenzeFinAggiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property RimFinMerci_Tot() As Int64
            Get
                ' RimFinMerci_Tot, ordinal 26, is read with bolNegative False.
                Return GetFieldlong(Me(Me.dt760_244.RimFinMerci_TotColumn), Me.dt760_244.RimFinMerci_TotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RimFinMerci_TotColumn), value, Me.dt760_244.RimFinMerci_TotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property RimFinMerci_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RimFinMerci_TotColumn), Me.dt760_244.RimFinMerci_TotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostiMaterie() As Int64
            Get
                ' CostiMaterie, ordinal 27. CostiMaterie_Tot at ordinal 29 is not derived from it
                ' here.
                Return GetFieldlong(Me(Me.dt760_244.CostiMaterieColumn), Me.dt760_244.CostiMaterieColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostiMaterieColumn), value, Me.dt760_244.CostiMaterieColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostiMaterie(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostiMaterieColumn), Me.dt760_244.CostiMaterieColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostiAggi() As Int64
            Get
                ' CostiAggi, ordinal 28, read from the current version, or the proposed one while
                ' editing.
                Return GetFieldlong(Me(Me.dt760_244.CostiAggiColumn), Me.dt760_244.CostiAggiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostiAggiColumn), value, Me.dt760_244.CostiAggiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostiAggi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostiAggiColumn), Me.dt760_244.CostiAggiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostiMaterie_Tot() As Int64
            Get
                ' CostiMaterie_Tot, ordinal 29, is stored, not computed. Setting CostiMaterie to
                ' 50 and CostiAggi to 10 does not make this read 60.
                Return GetFieldlong(Me(Me.dt760_244.CostiMaterie_TotColumn), Me.dt760_244.CostiMaterie_TotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostiMaterie_TotColumn), value, Me.dt760_244.CostiMaterie_TotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostiMaterie_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostiMaterie_TotColumn), Me.dt760_244.CostiMaterie_TotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostiServizi_Tot() As Int64
            Get
                ' CostiServizi_Tot, ordinal 30, is independent of CostiServizi at ordinal 32.
                Return GetFieldlong(Me(Me.dt760_244.CostiServizi_TotColumn), Me.dt760_244.CostiServizi_TotColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostiServizi_TotColumn), value, Me.dt760_244.CostiServizi_TotColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostiServizi_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostiServizi_TotColumn), Me.dt760_244.CostiServizi_TotColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property BeniAggFissoDistr() As Int64
            Get
                ' BeniAggFissoDistr, ordinal 31.
                Return GetFieldlong(Me(Me.dt760_244.BeniAggFissoDistrColumn), Me.dt760_244.BeniAggFissoDistrColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.BeniAggFissoDistrColumn), value, Me.dt760_244.BeniAggFissoDistrColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property BeniAggFissoDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.BeniAggFissoDistrColumn), Me.dt760_244.BeniAggFissoDistrColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostiServizi() As Int64
            Get
                ' CostiServizi, ordinal 32.
                Return GetFieldlong(Me(Me.dt760_244.CostiServiziColumn), Me.dt760_244.CostiServiziColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostiServiziColumn), value, Me.dt760_244.CostiServiziColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostiServizi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostiServiziColumn), Me.dt760_244.CostiServiziColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeAcqMerciR2() As Int64
            Get
                ' SpeAcqMerciR2, ordinal 33. The R2 suffix is part of the name only.
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqMerciR2Column), Me.dt760_244.SpeAcqMerciR2Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeAcqMerciR2Column), value, Me.dt760_244.SpeAcqMerciR2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeAcqMerciR2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqMerciR2Column), Me.dt760_244.SpeAcqMerciR2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeAcqServizi() As Int64
            Get
                ' SpeAcqServizi, ordinal 34, is separate from SpeAcqServiziCalc at ordinal 35.
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqServiziColumn), Me.dt760_244.SpeAcqServiziColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeAcqServiziColumn), value, Me.dt760_244.SpeAcqServiziColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeAcqServizi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqServiziColumn), Me.dt760_244.SpeAcqServiziColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeAcqServiziCalc() As Int64
            Get
                ' SpeAcqServiziCalc has no expression, so this read returns what was last stored,
                ' not a calculation.
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqServiziCalcColumn), Me.dt760_244.SpeAcqServiziCalcColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeAcqServiziCalcColumn), value, Me.dt760_244.SpeAcqServiziCalcColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeAcqServiziCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeAcqServiziCalcColumn), Me.dt760_244.SpeAcqServiziCalcColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriCostiServCalc() As Int64
            Get
                ' AltriCostiServCalc, ordinal 36, is likewise a stored value.
                Return GetFieldlong(Me(Me.dt760_244.AltriCostiServCalcColumn), Me.dt760_244.AltriCostiServCalcColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriCostiServCalcColumn), value, Me.dt760_244.AltriCostiServCalcColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriCostiServCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriCostiServCalcColumn), Me.dt760_244.AltriCostiServCalcColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CanoniImmo() As Int64
            Get
                ' CanoniImmo, ordinal 37.
                Return GetFieldlong(Me(Me.dt760_244.CanoniImmoColumn), Me.dt760_244.CanoniImmoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CanoniImmoColumn), value, Me.dt760_244.CanoniImmoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CanoniImmo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CanoniImmoColumn), Me.dt760_244.CanoniImmoColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property LocNoFin() As Int64
            Get
                ' LocNoFin, ordinal 38.
                Return GetFieldlong(Me(Me.dt760_244.LocNoFinColumn), Me.dt760_244.LocNoFinColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.LocNoFinColumn), value, Me.dt760_244.LocNoFinColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LocNoFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.LocNoFinColumn), Me.dt760_244.LocNoFinColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Canoni() As Int64
            Get
                ' Canoni, ordinal 39, is a separate cell from CanoniImmo.
                Return GetFieldlong(Me(Me.dt760_244.CanoniColumn), Me.dt760_244.CanoniColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CanoniColumn), value, Me.dt760_244.CanoniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Canoni(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CanoniColumn), Me.dt760_244.CanoniColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriCostiBeniTerzi() As Int64
            Get
                ' AltriCostiBeniTerzi, ordinal 40.
                Return GetFieldlong(Me(Me.dt760_244.AltriCostiBeniTerziColumn), Me.dt760_244.AltriCostiBeniTerziColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriCostiBeniTerziColumn), value, Me.dt760_244.AltriCostiBeniTerziColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriCostiBeniTerzi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriCostiBeniTerziColumn), Me.dt760_244.AltriCostiBeniTerziColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CostoGodi() As Int64
            Get
                ' CostoGodi, ordinal 41, is not computed from the rental columns above it.
                Return GetFieldlong(Me(Me.dt760_244.CostoGodiColumn), Me.dt760_244.CostoGodiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CostoGodiColumn), value, Me.dt760_244.CostoGodiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CostoGodi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CostoGodiColumn), Me.dt760_244.CostoGodiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeseLavDipR2() As Int64
            Get
                ' SpeseLavDipR2, ordinal 42.
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR2Column), Me.dt760_244.SpeseLavDipR2Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeseLavDipR2Column), value, Me.dt760_244.SpeseLavDipR2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeseLavDipR2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR2Column), Me.dt760_244.SpeseLavDipR2Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeseLavDipR4() As Int64
            Get
                ' SpeseLavDipR4, ordinal 43.
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR4Column), Me.dt760_244.SpeseLavDipR4Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeseLavDipR4Column), value, Me.dt760_244.SpeseLavDipR4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeseLavDipR4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR4Column), Me.dt760_244.SpeseLavDipR4Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeTrasCorr() As Int64
            Get
                ' SpeTrasCorr, ordinal 44.
                Return GetFieldlong(Me(Me.dt760_244.SpeTrasCorrColumn), Me.dt760_244.SpeTrasCorrColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeTrasCorrColumn), value, Me.dt760_244.SpeTrasCorrColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeTrasCorrColumn), Me.dt760_244.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeseLavDipR1a() As Int64
            Get
                ' SpeseLavDipR1a, ordinal 45.
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR1aColumn), Me.dt760_244.SpeseLavDipR1aColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeseLavDipR1aColumn), value, Me.dt760_244.SpeseLavDipR1aColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeseLavDipR1a(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipR1aColumn), Me.dt760_244.SpeseLavDipR1aColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeseLavDip() As Int64
            Get
                ' SpeseLavDip, ordinal 46, is stored separately from the three SpeseLavDip columns
                ' that carry an R suffix.
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipColumn), Me.dt760_244.SpeseLavDipColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeseLavDipColumn), value, Me.dt760_244.SpeseLavDipColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeseLavDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeseLavDipColumn), Me.dt760_244.SpeseLavDipColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SpeseBeni516() As Int64
            Get
                ' SpeseBeni516, ordinal 47.
                Return GetFieldlong(Me(Me.dt760_244.SpeseBeni516Column), Me.dt760_244.SpeseBeni516Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SpeseBeni516Column), value, Me.dt760_244.SpeseBeni516Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SpeseBeni516(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SpeseBeni516Column), Me.dt760_244.SpeseBeni516Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AmmBeniStrum() As Int64
            Get
                ' AmmBeniStrum, ordinal 48.
                Return GetFieldlong(Me(Me.dt760_244.AmmBeniStrumColumn), Me.dt760_244.AmmBeniStrumColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AmmBeniStrumColumn), value, Me.dt760_244.AmmBeniStrumColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AmmBeniStrum(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AmmBeniStrumColumn), Me.dt760_244.AmmBeniStrumColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property QuoAmm() As Int64
            Get
                ' QuoAmm, ordinal 49, separate from QuoAmmSpe at ordinal 50.
                Return GetFieldlong(Me(Me.dt760_244.QuoAmmColumn), Me.dt760_244.QuoAmmColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.QuoAmmColumn), value, Me.dt760_244.QuoAmmColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property QuoAmm(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.QuoAmmColumn), Me.dt760_244.QuoAmmColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property QuoAmmSpe() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.QuoAmmSpeColumn), Me.dt760_244.QuoAmmSpeColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.QuoAmmSpeColumn), value, Me.dt760_244.QuoAmmSpeColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property QuoAmmSpe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.QuoAmmSpeColumn), Me.dt760_244.QuoAmmSpeColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AccantonamentiR1a() As Int64
            Get
                ' AccantonamentiR1a, ordinal 51.
                Return GetFieldlong(Me(Me.dt760_244.AccantonamentiR1aColumn), Me.dt760_244.AccantonamentiR1aColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AccantonamentiR1aColumn), value, Me.dt760_244.AccantonamentiR1aColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AccantonamentiR1a(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AccantonamentiR1aColumn), Me.dt760_244.AccantonamentiR1aColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property DiCuiEsclCred() As Int64
            Get
                ' DiCuiEsclCred, ordinal 52. Its Int16 companion DiCuiEsclCred_Flag is a different
                ' column, and this getter never reads it.
                Return GetFieldlong(Me(Me.dt760_244.DiCuiEsclCredColumn), Me.dt760_244.DiCuiEsclCredColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.DiCuiEsclCredColumn), value, Me.dt760_244.DiCuiEsclCredColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property DiCuiEsclCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.DiCuiEsclCredColumn), Me.dt760_244.DiCuiEsclCredColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property DiCuiPerdCred() As Int64
            Get
                ' DiCuiPerdCred, ordinal 53.
                Return GetFieldlong(Me(Me.dt760_244.DiCuiPerdCredColumn), Me.dt760_244.DiCuiPerdCredColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.DiCuiPerdCredColumn), value, Me.dt760_244.DiCuiPerdCredColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property DiCuiPerdCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.DiCuiPerdCredColumn), Me.dt760_244.DiCuiPerdCredColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property OneriDiversi() As Int64
            Get
                ' OneriDiversi, ordinal 54.
                Return GetFieldlong(Me(Me.dt760_244.OneriDiversiColumn), Me.dt760_244.OneriDiversiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.OneriDiversiColumn), value, Me.dt760_244.OneriDiversiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property OneriDiversi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.OneriDiversiColumn), Me.dt760_244.OneriDiversiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriCompNegDiCui() As Int64
            Get
                ' AltriCompNegDiCui, ordinal 55.
                Return GetFieldlong(Me(Me.dt760_244.AltriCompNegDiCuiColumn), Me.dt760_244.AltriCompNegDiCuiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriCompNegDiCuiColumn), value, Me.dt760_244.AltriCompNegDiCuiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriCompNegDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriCompNegDiCuiColumn), Me.dt760_244.AltriCompNegDiCuiColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property GestioneFinCalc() As Int64
            Get
                ' GestioneFinCalc, ordinal 56, is a stored value without an expression.
                Return GetFieldlong(Me(Me.dt760_244.GestioneFinCalcColumn), Me.dt760_244.GestioneFinCalcColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.GestioneFinCalcColumn), value, Me.dt760_244.GestioneFinCalcColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property GestioneFinCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.GestioneFinCalcColumn), Me.dt760_244.GestioneFinCalcColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property InteressiFinCalc() As Int64
            Get
                ' InteressiFinCalc, ordinal 57.
                Return GetFieldlong(Me(Me.dt760_244.InteressiFinCalcColumn), Me.dt760_244.InteressiFinCalcColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.InteressiFinCalcColumn), value, Me.dt760_244.InteressiFinCalcColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property InteressiFinCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.InteressiFinCalcColumn), Me.dt760_244.InteressiFinCalcColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Reddito() As Int64
            Get
                ' Reddito, ordinal 58. This class computes it from no other column.
                Return GetFieldlong(Me(Me.dt760_244.RedditoColumn), Me.dt760_244.RedditoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.RedditoColumn), value, Me.dt760_244.RedditoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.RedditoColumn), Me.dt760_244.RedditoColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Quadratura() As Int64
            Get
                ' Quadratura, ordinal 59, is read as stored. No comparison with other cells
                ' happens here.
                Return GetFieldlong(Me(Me.dt760_244.QuadraturaColumn), Me.dt760_244.QuadraturaColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.QuadraturaColumn), value, Me.dt760_244.QuadraturaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Quadratura(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.QuadraturaColumn), Me.dt760_244.QuadraturaColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property ValBeniStr() As Int64
            Get
                ' ValBeniStr, ordinal 60.
                Return GetFieldlong(Me(Me.dt760_244.ValBeniStrColumn), Me.dt760_244.ValBeniStrColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.ValBeniStrColumn), value, Me.dt760_244.ValBeniStrColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property ValBeniStr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.ValBeniStrColumn), Me.dt760_244.ValBeniStrColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property BeniLocFin() As Int64
            Get
                ' BeniLocFin, ordinal 61.
                Return GetFieldlong(Me(Me.dt760_244.BeniLocFinColumn), Me.dt760_244.BeniLocFinColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.BeniLocFinColumn), value, Me.dt760_244.BeniLocFinColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property BeniLocFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.BeniLocFinColumn), Me.dt760_244.BeniLocFinColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltriBeniStrum() As Int64
            Get
                ' AltriBeniStrum, ordinal 62.
                Return GetFieldlong(Me(Me.dt760_244.AltriBeniStrumColumn), Me.dt760_244.AltriBeniStrumColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltriBeniStrumColumn), value, Me.dt760_244.AltriBeniStrumColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltriBeniStrum(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltriBeniStrumColumn), Me.dt760_244.AltriBeniStrumColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CompPosZ901() As Int64
            Get
                ' CompPosZ901, ordinal 63, first of the four CompPosZ cells.
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ901Column), Me.dt760_244.CompPosZ901Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CompPosZ901Column), value, Me.dt760_244.CompPosZ901Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CompPosZ901(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ901Column), Me.dt760_244.CompPosZ901Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CompPosZ902() As Int64
            Get
                ' CompPosZ902, ordinal 64.
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ902Column), Me.dt760_244.CompPosZ902Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CompPosZ902Column), value, Me.dt760_244.CompPosZ902Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CompPosZ902(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ902Column), Me.dt760_244.CompPosZ902Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CompPosZ903() As Int64
            Get
                ' CompPosZ903, ordinal 65.
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ903Column), Me.dt760_244.CompPosZ903Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CompPosZ903Column), value, Me.dt760_244.CompPosZ903Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CompPosZ903(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ903Column), Me.dt760_244.CompPosZ903Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property CompPosZ904() As Int64
            Get
                ' CompPosZ904, ordinal 66, last of the four CompPosZ cells.
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ904Column), Me.dt760_244.CompPosZ904Column.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.CompPosZ904Column), value, Me.dt760_244.CompPosZ904Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property CompPosZ904(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.CompPosZ904Column), Me.dt760_244.CompPosZ904Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property MaggFiscali() As Int64
            Get
                ' MaggFiscali, ordinal 67.
                Return GetFieldlong(Me(Me.dt760_244.MaggFiscaliColumn), Me.dt760_244.MaggFiscaliColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.MaggFiscaliColumn), value, Me.dt760_244.MaggFiscaliColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property MaggFiscali(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.MaggFiscaliColumn), Me.dt760_244.MaggFiscaliColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property TrasfAzienda() As Int64
            Get
                ' TrasfAzienda, ordinal 68.
                Return GetFieldlong(Me(Me.dt760_244.TrasfAziendaColumn), Me.dt760_244.TrasfAziendaColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.TrasfAziendaColumn), value, Me.dt760_244.TrasfAziendaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TrasfAzienda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.TrasfAziendaColumn), Me.dt760_244.TrasfAziendaColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property MinusvRistr() As Int64
            Get
                ' MinusvRistr, ordinal 69.
                Return GetFieldlong(Me(Me.dt760_244.MinusvRistrColumn), Me.dt760_244.MinusvRistrColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.MinusvRistrColumn), value, Me.dt760_244.MinusvRistrColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property MinusvRistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.MinusvRistrColumn), Me.dt760_244.MinusvRistrColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AccTFR() As Int64
            Get
                ' AccTFR, ordinal 70.
                Return GetFieldlong(Me(Me.dt760_244.AccTFRColumn), Me.dt760_244.AccTFRColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AccTFRColumn), value, Me.dt760_244.AccTFRColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AccTFR(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AccTFRColumn), Me.dt760_244.AccTFRColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property OneriTasse() As Int64
            Get
                ' OneriTasse, ordinal 71, is an Int64 amount. OneriTasse_Flag is a separate Int16
                ' column.
                Return GetFieldlong(Me(Me.dt760_244.OneriTasseColumn), Me.dt760_244.OneriTasseColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.OneriTasseColumn), value, Me.dt760_244.OneriTasseColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property OneriTasse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.OneriTasseColumn), Me.dt760_244.OneriTasseColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property FlagComp() As String
            Get
                ' FlagComp is a String column limited to one character, so the getter uses
                ' GetFieldString and has no bolNegative overload.
                Return GetFieldString(Me(Me.dt760_244.FlagCompColumn), Me.dt760_244.FlagCompColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' A value such as "XY" is refused by the one-character MaxLength once it reaches
                ' the column.
                SetField(Me(Me.dt760_244.FlagCompColumn), value, Me.dt760_244.FlagCompColumn.ColumnName)
            End Set

        End Property

        Public Property EsenteIva() As String
            Get
                ' EsenteIva, ordinal 73, is the second one-character String column between the
                ' Int64 blocks.
                Return GetFieldString(Me(Me.dt760_244.EsenteIvaColumn), Me.dt760_244.EsenteIvaColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' Same one-character limit as FlagComp.
                SetField(Me(Me.dt760_244.EsenteIvaColumn), value, Me.dt760_244.EsenteIvaColumn.ColumnName)
            End Set

        End Property

        Public Property VolAff() As Int64
            Get
                ' VolAff, ordinal 74, opens the second Int64 block.
                Return GetFieldlong(Me(Me.dt760_244.VolAffColumn), Me.dt760_244.VolAffColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.VolAffColumn), value, Me.dt760_244.VolAffColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.VolAffColumn), Me.dt760_244.VolAffColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltreOp() As Int64
            Get
                ' AltreOp, ordinal 75.
                Return GetFieldlong(Me(Me.dt760_244.AltreOpColumn), Me.dt760_244.AltreOpColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltreOpColumn), value, Me.dt760_244.AltreOpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltreOpColumn), Me.dt760_244.AltreOpColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Iva() As Int64
            Get
                ' Iva, ordinal 76, is stored separately from IvaDiCuiAnniPrec and
                ' IvaDiCuiAnnoCorr. No code here adds those two to form it.
                Return GetFieldlong(Me(Me.dt760_244.IvaColumn), Me.dt760_244.IvaColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.IvaColumn), value, Me.dt760_244.IvaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.IvaColumn), Me.dt760_244.IvaColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property IvaDiCuiAnniPrec() As Int64
            Get
                ' IvaDiCuiAnniPrec, ordinal 77.
                Return GetFieldlong(Me(Me.dt760_244.IvaDiCuiAnniPrecColumn), Me.dt760_244.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.IvaDiCuiAnniPrecColumn), value, Me.dt760_244.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.IvaDiCuiAnniPrecColumn), Me.dt760_244.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property IvaDiCuiAnnoCorr() As Int64
            Get
                ' IvaDiCuiAnnoCorr, ordinal 78.
                Return GetFieldlong(Me(Me.dt760_244.IvaDiCuiAnnoCorrColumn), Me.dt760_244.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.IvaDiCuiAnnoCorrColumn), value, Me.dt760_244.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.IvaDiCuiAnnoCorrColumn), Me.dt760_244.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property IvaIntrattenimento() As Int64
            Get
                ' IvaIntrattenimento, ordinal 79.
                Return GetFieldlong(Me(Me.dt760_244.IvaIntrattenimentoColumn), Me.dt760_244.IvaIntrattenimentoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.IvaIntrattenimentoColumn), value, Me.dt760_244.IvaIntrattenimentoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property IvaIntrattenimento(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.IvaIntrattenimentoColumn), Me.dt760_244.IvaIntrattenimentoColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property AltraIva() As Int64
            Get
                ' AltraIva, ordinal 80.
                Return GetFieldlong(Me(Me.dt760_244.AltraIvaColumn), Me.dt760_244.AltraIvaColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.AltraIvaColumn), value, Me.dt760_244.AltraIvaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.AltraIvaColumn), Me.dt760_244.AltraIvaColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property F32_StudiB() As Int64
            Get
                ' F32_StudiB, ordinal 81.
                Return GetFieldlong(Me(Me.dt760_244.F32_StudiBColumn), Me.dt760_244.F32_StudiBColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.F32_StudiBColumn), value, Me.dt760_244.F32_StudiBColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F32_StudiB(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.F32_StudiBColumn), Me.dt760_244.F32_StudiBColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property F35_StudiC() As Int64
            Get
                ' F35_StudiC, ordinal 82.
                Return GetFieldlong(Me(Me.dt760_244.F35_StudiCColumn), Me.dt760_244.F35_StudiCColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.F35_StudiCColumn), value, Me.dt760_244.F35_StudiCColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F35_StudiC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.F35_StudiCColumn), Me.dt760_244.F35_StudiCColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property SplitPayment() As Int64
            Get
                ' SplitPayment, ordinal 83.
                Return GetFieldlong(Me(Me.dt760_244.SplitPaymentColumn), Me.dt760_244.SplitPaymentColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.SplitPaymentColumn), value, Me.dt760_244.SplitPaymentColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property SplitPayment(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.SplitPaymentColumn), Me.dt760_244.SplitPaymentColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property TotCompPosNeg() As Int64
            Get
                ' TotCompPosNeg, ordinal 84, the last Int64 cell. It is not summed from the
                ' CompPosZ columns here.
                Return GetFieldlong(Me(Me.dt760_244.TotCompPosNegColumn), Me.dt760_244.TotCompPosNegColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_244.TotCompPosNegColumn), value, Me.dt760_244.TotCompPosNegColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotCompPosNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_244.TotCompPosNegColumn), Me.dt760_244.TotCompPosNegColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Int16 flags are read by GetFieldShort and have no bolNegative overload.
        ''' </summary>
        Public Property OneriTasse_Flag() As Int16
            Get
                ' The property type Int16 matches the column, so only values from -32768 to 32767
                ' can be passed through it.
                Return GetFieldShort(Me(Me.dt760_244.OneriTasse_FlagColumn), Me.dt760_244.OneriTasse_FlagColumn.ColumnName)
            End Get

            Set(ByVal value As Int16)
                ' The Int16 parameter fits the Int16 column without conversion.
                SetField(Me(Me.dt760_244.OneriTasse_FlagColumn), value, Me.dt760_244.OneriTasse_FlagColumn.ColumnName)
            End Set

        End Property

        Public Property DiCuiEsclCred_Flag() As Int16
            Get
                ' DiCuiEsclCred_Flag, ordinal 86, is read independently of the DiCuiEsclCred
                ' amount.
                Return GetFieldShort(Me(Me.dt760_244.DiCuiEsclCred_FlagColumn), Me.dt760_244.DiCuiEsclCred_FlagColumn.ColumnName)
            End Get

            Set(ByVal value As Int16)
                SetField(Me(Me.dt760_244.DiCuiEsclCred_FlagColumn), value, Me.dt760_244.DiCuiEsclCred_FlagColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Key column. Changing it re-checks the five-column key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Key column with a three-character limit. It is DBNull only on a row that has not
                ' been added yet.
                Return GetFieldString(Me(Me.dt760_244.Sys_NumArcColumn), Me.dt760_244.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' "001" fits and "0001" is refused by MaxLength.
                SetField(Me(Me.dt760_244.Sys_NumArcColumn), value, Me.dt760_244.Sys_NumArcColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' New rows get this value from the auto-increment counter. Setting it by hand on a row
        ''' in the table re-checks the five-column key and throws ConstraintException on a
        ''' duplicate.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                ' On a row just created by New_760_244Row the cell already holds the counter
                ' value, so this getter returns a number even before the row is added.
                Return GetFieldInt(Me(Me.dt760_244.Sys_IdentityColumn), Me.dt760_244.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                ' A hand-set value does not move the auto-increment counter back. Later rows
                ' continue from the counter, so setting this to a number the counter will reach
                ' later can clash with a future row.
                SetField(Me(Me.dt760_244.Sys_IdentityColumn), value, Me.dt760_244.Sys_IdentityColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Must be set before the row is added, as the column rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                ' On a detached row from New_760_244Row this cell stays DBNull until set.
                ' Add_760_244Row then throws NoNullAllowedException.
                Return GetFieldInt(Me(Me.dt760_244.Sys_NumDicColumn), Me.dt760_244.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                ' Not part of the key, so changing it on an added row triggers no key check, only
                ' the non-null rule.
                SetField(Me(Me.dt760_244.Sys_NumDicColumn), value, Me.dt760_244.Sys_NumDicColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
