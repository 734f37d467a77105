' Defines a typed ADO.NET DataSet with one table named 760_041, plus the typed table and typed row
' classes for that table. A new set builds the table, its columns and its five-column primary key
' in code. A set restored by binary deserialization rebuilds the table from the saved XML schema
' instead, then InitVars binds the cached column fields by name, and only after that is the row
' data read. The row class reads and writes every cell through the column fields cached in its
' table, so those fields must be bound before any typed property is used. Setters for a few Int16
' columns accept only a fixed list of values, and for any other value they show a message and
' leave the cell unchanged.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet with one table. DebuggerStepThrough makes the debugger step over bridator members.
''' Binary deserialization goes through the protected constructor below, which rebuilds the table
''' from the saved schema before reading the rows.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_041
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass for a new set and by InitVars
    ''' after deserialization or Clone. It stays Nothing when a deserialized schema had no 760_041
    ''' table.
    ''' </summary>
    Private dt760_041 As _760_041DataTable

    ''' <summary>
    ''' Used for every new set. InitClass runs right after the base constructor, so the typed table,
    ''' its columns and its key exist before the caller can touch the set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    'Metodo utilizzato per serializzare l'oggetto in base allo schema
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
             ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Calls the parameterless base constructor rather than a serialization one. The schema and
        ' the rows are restored from info by the steps below, schema first and rows last.
        MyBase.New()

        ' SerializationInfo.GetValue throws SerializationException when info has no "XmlSchema"
        ' entry, so the Else branch below runs only when that entry exists and holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' The two branches differ only in where the schema comes from: the saved XML here, or
        ' InitClass in the Else branch. Both end with GetSerializationData reading the rows into
        ' that schema.
        If Not strSchema Is Nothing Then
            ' A scratch DataSet that only parses the schema. None of its tables ends up in this
            ' set; Merge copies their structure across.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Tables(name) returns Nothing when the schema has no table of that name. The set then
            ' gets no typed table, InitVars leaves dt760_041 as Nothing, and the _760_041 property
            ' returns Nothing.
            If Not ds.Tables("760_041") Is Nothing Then
                ' The typed table must already be in Tables before the Merge, so that Merge fills
                ' this instance instead of adding a plain DataTable with the same name. The
                ' table-copying constructor takes only the name, and bridator columns arrive through
                ' the Merge.
                Me.Tables.Add(New _760_041DataTable(ds.Tables("760_041")))
            End If

            Me.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied from the schema, so when it is True the primary key is
            ' checked while GetSerializationData loads the rows, and a duplicate key fails the
            ' deserialization.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge copies the schema's
            ' columns and constraints into the typed table already in Tables. It also adds, as
            ' plain DataTables, any other tables the schema holds.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge. Before it the typed table has no columns, so every column field
            ' would be bound to Nothing.
            Me.InitVars()
        Else
            ' No schema was saved, so the layout comes from code just as in the public
            ' constructor.
            Me.InitClass()
        End If

        ' DataSet.GetSerializationData reads the row data out of info into the tables now present.
        ' This is why the schema has to be complete before this call and not after it.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table and column fields by name to what Tables holds now. It is needed
    ''' after deserialization and after Clone, where the tables were not built by InitClass of this
    ''' instance.
    ''' </summary>
    Friend Sub InitVars()

        ' Any table named 760_041 is expected to be the typed class. The deserializing constructor
        ' and the base Clone both place the typed class under that name.
        Me.dt760_041 = CType(Me.Tables("760_041"), _760_041DataTable)

        ' Skipped when the set has no 760_041 table, so the column fields of a missing table are
        ' never touched.
        If Not Me.dt760_041 Is Nothing Then
            Me.dt760_041.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Runs only from the public constructor. The deserializing constructor calls it only when no
    ''' schema was saved.
    ''' </summary>
    Private Sub InitClass()

        ' The set name is fixed here. After deserialization it comes from the saved schema
        ' instead, at the DataSetName assignment above.
        Me.DataSetName = "ds760_041"
        ' With constraints enforced, adding a second row with the same five key values throws
        ' ConstraintException at once, instead of failing later when the set is saved.
        Me.EnforceConstraints = True

        ' The table's parameterless constructor builds all columns and the key before the next
        ' line adds it to the set.
        Me.dt760_041 = New _760_041DataTable()
        ' The table has bridator columns and primary key before it joins the set, so the constraint is
        ' active for the first row added.
        Me.Tables.Add(Me.dt760_041)

    End Sub

    ''' <summary>
    ''' Returning False tells ADO.NET that the Tables collection need not be persisted on bridator own.
    ''' The typed class recreates the table itself, from InitClass or from the saved schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' This set defines no DataRelation, so there is nothing for the relations to persist.
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact run-time type, so a table of a derived class is not found when bridator base
    ''' type is passed. Returns the first match in Tables order, or Nothing when no table matches or
    ''' the set is empty.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Walks Tables in order and compares each table's exact type with objtype using Is. The
        ' set holds one typed table, so passing GetType(_760_041DataTable) returns it, and any
        ' other type returns Nothing unless Merge added a matching table.
        Dim cTabella As DataTable
        For Each cTabella In Me.Tables()
            If cTabella.GetType Is objtype Then
                ' The function returns DataTableBase while cTabella is declared DataTable. Option
                ' Strict Off lets this conversion happen at run time, where it succeeds for the
                ' typed table because that class inherits DataTableBase.
                Return cTabella
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. It reflects the last InitClass or InitVars
    ''' call and is Nothing when a deserialized schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_041() As _760_041DataTable
        Get
            Return Me.dt760_041
        End Get
    End Property

    ''' <summary>
    ''' The copy holds bridator own tables with columns and constraints but no rows.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_041
        ' The base Clone builds the copy's tables itself, so the field set by the copy's own
        ' constructor may not point at the table the copy actually holds.
        ds = CType(MyBase.Clone, ds760_041)
        ' Rebinds the copy's fields by name, so the copy's typed accessors read the copy's columns
        ' and not those of this set.
        ds.InitVars()
        Return ds
    End Function
    ''' <summary>
    ''' Typed table: fixed column layout, a five-column primary key used by FindByKey, typed row
    ''' access by index, and enumeration of bridator rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_041DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, in the order InitClass adds them. InitVars rebinds every one of
        ''' them by column name, so a renamed column must be changed in InitClass, in InitVars and
        ''' in the matching property.
        ''' </summary>
        Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcCalc_R, dcCodReg As DataColumn
        Private dcRegione, dcCodAtt, dcAltriCasi, dcValTotPro, dcImpTotRip As DataColumn
        Private dcRipTot, dcImpRegRip, dcValRegPro, dcRipGEIE, dcQuotaGeie As DataColumn
        Private dcDedRegio, dcCalcGEIE, dcBaseIrap, dcCalcCodAliquota, dcConvCodAli As DataColumn
        Private dcAgevTerr, dcStampaXX, dcAliManuale, dcAliquota, dcImpLorda As DataColumn
        Private dcSaldo, dcValTotPro_Rid, dcImpTotRip_Rid, dcImpRegRip_Rid, dcValRegPro_Rid As DataColumn
        Private dcQuotaGeie_Rid, dcDedRegio_Rid, dcCalcBaseIrap_Rid, dcBaseIrap_Rid, dcAliManuale_Rid As DataColumn
        Private dcAliquota_Rid, dcImpNetta_Rid, dcSaldo_Rid, dcN1AccIrap, dcN2AccIrap As DataColumn
        Private dcAbbattimento_CI, dcImpNetta, dcDedReg, dcImpLorda_Rid, dcDedReg_Rid As DataColumn
        Private dcCodDed1, dcImpCodDed1, dcCodDed2, dcImpCodDed2, dcCodDed3 As DataColumn
        Private dcImpCodDed3, dcCodDed4, dcImpCodDed4, dcCodDed5, dcImpCodDed5 As DataColumn
        Private dcCodDisp, dcCodDet1, dcImpCodDet1, dcCodDet2, dcImpCodDet2 As DataColumn
        Private dcCodDet3, dcImpCodDet3, dcCodDet4, dcImpCodDet4, dcCodDet5 As DataColumn
        Private dcImpCodDet5, dcFlagGEIE, dcCodCred1, dcImpCodCred1, dcCodCred2 As DataColumn
        Private dcImpCodCred2, dcCodCred3, dcImpCodCred3, dcCodCred4, dcImpCodCred4 As DataColumn
        Private dcCodCred5, dcImpCodCred5, dcCredReg, dcCredReg_Rid, dcImpCampione As DataColumn
        Private dcCredErog, dcCredErogdiCui, dcCalcValRegPro, dcSys_NumArc, dcSys_Identity As DataColumn
        ''' <summary>
        ''' The last of the column fields. There are 91 in all, and each has a read-only ...Column
        ''' property and a typed property on the row class.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Friend, so only code in this assembly can create the table directly. MyClass calls this
        ''' class's own InitClass, which builds every column and the key before the base properties
        ''' are set below.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_041")
            MyClass.InitClass()
            ' These five base properties are set with the same literals in both constructors. A
            ' change here must be repeated in the table-copying constructor, because deserialized
            ' sets are built through that one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only when the set is restored from a schema. It takes the name of the schema table
        ''' but none of bridator columns, which arrive later through DataSet.Merge and are bound by
        ''' InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from table. Its columns, constraints and rows are not copied
            ' here.
            MyBase.New(table.TableName)
            ' Same values as the parameterless constructor, so a deserialized table carries the
            ' same base settings as a new one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Called by the DataSet's InitVars and by Clone. Columns(name) returns Nothing for a name
        ''' the table lacks, so a missing column shows up only later, when its typed row property is
        ''' used, and not here.
        ''' </summary>
        Friend Sub InitVars()
            ' Bound in the same order as InitClass creates the columns. The order does not matter
            ' for the lookup, but it keeps the two lists easy to compare.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcCalc_R = Me.Columns("Calc_R")
            Me.dcCodReg = Me.Columns("CodReg")
            Me.dcRegione = Me.Columns("Regione")
            Me.dcCodAtt = Me.Columns("CodAtt")
            Me.dcAltriCasi = Me.Columns("AltriCasi")
            Me.dcValTotPro = Me.Columns("ValTotPro")
            Me.dcImpTotRip = Me.Columns("ImpTotRip")
            Me.dcRipTot = Me.Columns("RipTot")
            Me.dcImpRegRip = Me.Columns("ImpRegRip")
            Me.dcValRegPro = Me.Columns("ValRegPro")
            Me.dcRipGEIE = Me.Columns("RipGEIE")
            Me.dcQuotaGeie = Me.Columns("QuotaGeie")
            Me.dcDedRegio = Me.Columns("DedRegio")
            Me.dcCalcGEIE = Me.Columns("CalcGEIE")
            Me.dcBaseIrap = Me.Columns("BaseIrap")
            Me.dcCalcCodAliquota = Me.Columns("CalcCodAliquota")
            Me.dcConvCodAli = Me.Columns("ConvCodAli")
            Me.dcAgevTerr = Me.Columns("AgevTerr")
            Me.dcStampaXX = Me.Columns("StampaXX")
            Me.dcAliManuale = Me.Columns("AliManuale")
            Me.dcAliquota = Me.Columns("Aliquota")
            Me.dcImpLorda = Me.Columns("ImpLorda")
            Me.dcSaldo = Me.Columns("Saldo")
            Me.dcValTotPro_Rid = Me.Columns("ValTotPro_Rid")
            Me.dcImpTotRip_Rid = Me.Columns("ImpTotRip_Rid")
            Me.dcImpRegRip_Rid = Me.Columns("ImpRegRip_Rid")
            Me.dcValRegPro_Rid = Me.Columns("ValRegPro_Rid")
            Me.dcQuotaGeie_Rid = Me.Columns("QuotaGeie_Rid")
            Me.dcDedRegio_Rid = Me.Columns("DedRegio_Rid")
            Me.dcCalcBaseIrap_Rid = Me.Columns("CalcBaseIrap_Rid")
            Me.dcBaseIrap_Rid = Me.Columns("BaseIrap_Rid")
            Me.dcAliManuale_Rid = Me.Columns("AliManuale_Rid")
            Me.dcAliquota_Rid = Me.Columns("Aliquota_Rid")
            Me.dcImpNetta_Rid = Me.Columns("ImpNetta_Rid")
            Me.dcSaldo_Rid = Me.Columns("Saldo_Rid")
            Me.dcN1AccIrap = Me.Columns("N1AccIrap")
            Me.dcN2AccIrap = Me.Columns("N2AccIrap")
            Me.dcAbbattimento_CI = Me.Columns("Abbattimento_CI")
            Me.dcImpNetta = Me.Columns("ImpNetta")
            Me.dcDedReg = Me.Columns("DedReg")
            Me.dcImpLorda_Rid = Me.Columns("ImpLorda_Rid")
            Me.dcDedReg_Rid = Me.Columns("DedReg_Rid")
            ' The deduction, detail and credit code and amount columns are each bound
            ' individually. There is no loop or array behind the numbered names.
            Me.dcCodDed1 = Me.Columns("CodDed1")
            Me.dcImpCodDed1 = Me.Columns("ImpCodDed1")
            Me.dcCodDed2 = Me.Columns("CodDed2")
            Me.dcImpCodDed2 = Me.Columns("ImpCodDed2")
            Me.dcCodDed3 = Me.Columns("CodDed3")
            Me.dcImpCodDed3 = Me.Columns("ImpCodDed3")
            Me.dcCodDed4 = Me.Columns("CodDed4")
            Me.dcImpCodDed4 = Me.Columns("ImpCodDed4")
            Me.dcCodDed5 = Me.Columns("CodDed5")
            Me.dcImpCodDed5 = Me.Columns("ImpCodDed5")
            Me.dcCodDisp = Me.Columns("CodDisp")
            Me.dcCodDet1 = Me.Columns("CodDet1")
            Me.dcImpCodDet1 = Me.Columns("ImpCodDet1")
            Me.dcCodDet2 = Me.Columns("CodDet2")
            Me.dcImpCodDet2 = Me.Columns("ImpCodDet2")
            Me.dcCodDet3 = Me.Columns("CodDet3")
            Me.dcImpCodDet3 = Me.Columns("ImpCodDet3")
            Me.dcCodDet4 = Me.Columns("CodDet4")
            Me.dcImpCodDet4 = Me.Columns("ImpCodDet4")
            Me.dcCodDet5 = Me.Columns("CodDet5")
            Me.dcImpCodDet5 = Me.Columns("ImpCodDet5")
            Me.dcFlagGEIE = Me.Columns("FlagGEIE")
            Me.dcCodCred1 = Me.Columns("CodCred1")
            Me.dcImpCodCred1 = Me.Columns("ImpCodCred1")
            Me.dcCodCred2 = Me.Columns("CodCred2")
            Me.dcImpCodCred2 = Me.Columns("ImpCodCred2")
            Me.dcCodCred3 = Me.Columns("CodCred3")
            Me.dcImpCodCred3 = Me.Columns("ImpCodCred3")
            Me.dcCodCred4 = Me.Columns("CodCred4")
            Me.dcImpCodCred4 = Me.Columns("ImpCodCred4")
            Me.dcCodCred5 = Me.Columns("CodCred5")
            Me.dcImpCodCred5 = Me.Columns("ImpCodCred5")
            Me.dcCredReg = Me.Columns("CredReg")
            Me.dcCredReg_Rid = Me.Columns("CredReg_Rid")
            Me.dcImpCampione = Me.Columns("ImpCampione")
            Me.dcCredErog = Me.Columns("CredErog")
            Me.dcCredErogdiCui = Me.Columns("CredErogdiCui")
            Me.dcCalcValRegPro = Me.Columns("CalcValRegPro")
            ' Sys_NumArc is the fifth key column. After deserialization it and the four Chiave
            ' columns must be present for FindByKey to work.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Every column is built with a Nothing expression and MappingType.Element, so none is
            ' computed and each is written as a child element in XML. For a String column,
            ' MaxLength makes the DataColumn reject a longer value, so FLAG accepts "A" but
            ' refuses "AB".
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar takes up to 6 characters and OraVar up to 4. Nothing here checks their
            ' content beyond that length.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only extended-property metadata for code that reads
            ' ExtendedProperties. The key actually enforced is the UniqueConstraint at the end of
            ' InitClass.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' ChiaveMov is the fourth key column and holds up to 4 characters, the same as
            ' ChiavePadreDic. The two Custom keys hold 3.
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)
            ' Int16 with no restriction at column level. Only the typed row setter limits Calc_R
            ' to 0 or 1, so values written through the DataRow indexer, Merge or deserialization
            ' are not checked.
            Me.dcCalc_R = New DataColumn("Calc_R", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCalc_R)
            ' CodReg holds up to 2 characters and the Regione name next to it up to 25. No rule in
            ' this table keeps the two consistent.
            Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2

            Me.Columns.Add(Me.dcCodReg)
            Me.dcRegione = New DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegione.MaxLength = 25

            Me.Columns.Add(Me.dcRegione)
            ' CodAtt holds up to 5 characters.
            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 5

            Me.Columns.Add(Me.dcCodAtt)
            ' The typed setter accepts only 0, 2 or 3 for AltriCasi. The column itself accepts any
            ' Int16.
            Me.dcAltriCasi = New DataColumn("AltriCasi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAltriCasi)
            ' ValTotPro, ImpTotRip and ImpRegRip are Decimal, while ValRegPro below is Int64, so
            ' the two kinds of amount columns do not share a CLR type.
            Me.dcValTotPro = New DataColumn("ValTotPro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcValTotPro)
            Me.dcImpTotRip = New DataColumn("ImpTotRip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpTotRip)
            ' RipTot's typed setter accepts 0 or 1 only.
            Me.dcRipTot = New DataColumn("RipTot", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcRipTot)
            Me.dcImpRegRip = New DataColumn("ImpRegRip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpRegRip)
            ' Int64, so ValRegPro holds whole numbers only, unlike the Decimal ImpRegRip above it.
            Me.dcValRegPro = New DataColumn("ValRegPro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcValRegPro)
            ' RipGEIE, CalcGEIE and the later FlagGEIE are all Int16. Of these, only FlagGEIE's
            ' setter checks its value.
            Me.dcRipGEIE = New DataColumn("RipGEIE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcRipGEIE)
            Me.dcQuotaGeie = New DataColumn("QuotaGeie", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcQuotaGeie)
            Me.dcDedRegio = New DataColumn("DedRegio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcDedRegio)
            Me.dcCalcGEIE = New DataColumn("CalcGEIE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCalcGEIE)
            Me.dcBaseIrap = New DataColumn("BaseIrap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcBaseIrap)
            ' CalcCodAliquota's setter accepts only 0 or 3. A 1 or 2 assigned through the typed
            ' property is refused.
            Me.dcCalcCodAliquota = New DataColumn("CalcCodAliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCalcCodAliquota)
            ' ConvCodAli takes one character and AgevTerr up to 6.
            Me.dcConvCodAli = New DataColumn("ConvCodAli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConvCodAli.MaxLength = 1

            Me.Columns.Add(Me.dcConvCodAli)
            Me.dcAgevTerr = New DataColumn("AgevTerr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAgevTerr.MaxLength = 6

            Me.Columns.Add(Me.dcAgevTerr)
            ' StampaXX's setter accepts 0 or 1. AliManuale below has no such check.
            Me.dcStampaXX = New DataColumn("StampaXX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcStampaXX)
            Me.dcAliManuale = New DataColumn("AliManuale", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAliManuale)
            ' Aliquota is Decimal, so it can hold fractional values, while ImpLorda and Saldo next
            ' to it are Int64.
            Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAliquota)
            Me.dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpLorda)
            Me.dcSaldo = New DataColumn("Saldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcSaldo)
            ' ValTotPro_Rid is Int64, while bridator counterpart ValTotPro is Decimal. ImpTotRip_Rid
            ' stays Decimal, like ImpTotRip.
            Me.dcValTotPro_Rid = New DataColumn("ValTotPro_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcValTotPro_Rid)
            Me.dcImpTotRip_Rid = New DataColumn("ImpTotRip_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpTotRip_Rid)
            ' ImpRegRip_Rid is Int64 while ImpRegRip is Decimal, the same split as ValTotPro_Rid
            ' and ValTotPro.
            Me.dcImpRegRip_Rid = New DataColumn("ImpRegRip_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpRegRip_Rid)
            Me.dcValRegPro_Rid = New DataColumn("ValRegPro_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcValRegPro_Rid)
            Me.dcQuotaGeie_Rid = New DataColumn("QuotaGeie_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcQuotaGeie_Rid)
            Me.dcDedRegio_Rid = New DataColumn("DedRegio_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcDedRegio_Rid)
            ' CalcBaseIrap_Rid is Int16 and its setter has no option check, unlike
            ' CalcCodAliquota.
            Me.dcCalcBaseIrap_Rid = New DataColumn("CalcBaseIrap_Rid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCalcBaseIrap_Rid)
            Me.dcBaseIrap_Rid = New DataColumn("BaseIrap_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcBaseIrap_Rid)
            Me.dcAliManuale_Rid = New DataColumn("AliManuale_Rid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAliManuale_Rid)
            ' Aliquota_Rid is Decimal, like Aliquota.
            Me.dcAliquota_Rid = New DataColumn("Aliquota_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAliquota_Rid)
            Me.dcImpNetta_Rid = New DataColumn("ImpNetta_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpNetta_Rid)
            Me.dcSaldo_Rid = New DataColumn("Saldo_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcSaldo_Rid)
            ' N1AccIrap and N2AccIrap are Decimal, while the amounts around them are Int64.
            Me.dcN1AccIrap = New DataColumn("N1AccIrap", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcN1AccIrap)
            Me.dcN2AccIrap = New DataColumn("N2AccIrap", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcN2AccIrap)
            ' Abbattimento_CI, ImpNetta and DedReg are Int64 amounts with no constraint beyond
            ' their type.
            Me.dcAbbattimento_CI = New DataColumn("Abbattimento_CI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcAbbattimento_CI)
            Me.dcImpNetta = New DataColumn("ImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpNetta)
            Me.dcDedReg = New DataColumn("DedReg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcDedReg)
            Me.dcImpLorda_Rid = New DataColumn("ImpLorda_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpLorda_Rid)
            Me.dcDedReg_Rid = New DataColumn("DedReg_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcDedReg_Rid)
            ' The five code and amount pairs here, and the CodDet and CodCred pairs below, are
            ' independent columns. Nothing in this table ties an amount to bridator code being filled
            ' in. Each code holds up to 6 characters.
            Me.dcCodDed1 = New DataColumn("CodDed1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDed1.MaxLength = 6

            Me.Columns.Add(Me.dcCodDed1)
            Me.dcImpCodDed1 = New DataColumn("ImpCodDed1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDed1)
            Me.dcCodDed2 = New DataColumn("CodDed2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDed2.MaxLength = 6

            Me.Columns.Add(Me.dcCodDed2)
            Me.dcImpCodDed2 = New DataColumn("ImpCodDed2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDed2)
            Me.dcCodDed3 = New DataColumn("CodDed3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDed3.MaxLength = 6

            Me.Columns.Add(Me.dcCodDed3)
            Me.dcImpCodDed3 = New DataColumn("ImpCodDed3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDed3)
            Me.dcCodDed4 = New DataColumn("CodDed4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDed4.MaxLength = 6

            Me.Columns.Add(Me.dcCodDed4)
            Me.dcImpCodDed4 = New DataColumn("ImpCodDed4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDed4)
            Me.dcCodDed5 = New DataColumn("CodDed5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDed5.MaxLength = 6

            Me.Columns.Add(Me.dcCodDed5)
            Me.dcImpCodDed5 = New DataColumn("ImpCodDed5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDed5)
            ' CodDisp is a lone code of up to 6 characters with no matching amount column.
            Me.dcCodDisp = New DataColumn("CodDisp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDisp.MaxLength = 6

            Me.Columns.Add(Me.dcCodDisp)
            Me.dcCodDet1 = New DataColumn("CodDet1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDet1.MaxLength = 6

            Me.Columns.Add(Me.dcCodDet1)
            Me.dcImpCodDet1 = New DataColumn("ImpCodDet1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDet1)
            Me.dcCodDet2 = New DataColumn("CodDet2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDet2.MaxLength = 6

            Me.Columns.Add(Me.dcCodDet2)
            Me.dcImpCodDet2 = New DataColumn("ImpCodDet2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDet2)
            Me.dcCodDet3 = New DataColumn("CodDet3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDet3.MaxLength = 6

            Me.Columns.Add(Me.dcCodDet3)
            Me.dcImpCodDet3 = New DataColumn("ImpCodDet3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDet3)
            Me.dcCodDet4 = New DataColumn("CodDet4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDet4.MaxLength = 6

            Me.Columns.Add(Me.dcCodDet4)
            Me.dcImpCodDet4 = New DataColumn("ImpCodDet4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDet4)
            Me.dcCodDet5 = New DataColumn("CodDet5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodDet5.MaxLength = 6

            Me.Columns.Add(Me.dcCodDet5)
            Me.dcImpCodDet5 = New DataColumn("ImpCodDet5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodDet5)
            ' FlagGEIE sits between the detail and the credit pairs, and its setter accepts 0 or
            ' 1.
            Me.dcFlagGEIE = New DataColumn("FlagGEIE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcFlagGEIE)
            Me.dcCodCred1 = New DataColumn("CodCred1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred1.MaxLength = 6

            Me.Columns.Add(Me.dcCodCred1)
            Me.dcImpCodCred1 = New DataColumn("ImpCodCred1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodCred1)
            Me.dcCodCred2 = New DataColumn("CodCred2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred2.MaxLength = 6

            Me.Columns.Add(Me.dcCodCred2)
            Me.dcImpCodCred2 = New DataColumn("ImpCodCred2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodCred2)
            Me.dcCodCred3 = New DataColumn("CodCred3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred3.MaxLength = 6

            Me.Columns.Add(Me.dcCodCred3)
            Me.dcImpCodCred3 = New DataColumn("ImpCodCred3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodCred3)
            Me.dcCodCred4 = New DataColumn("CodCred4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred4.MaxLength = 6

            Me.Columns.Add(Me.dcCodCred4)
            Me.dcImpCodCred4 = New DataColumn("ImpCodCred4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodCred4)
            Me.dcCodCred5 = New DataColumn("CodCred5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred5.MaxLength = 6

            Me.Columns.Add(Me.dcCodCred5)
            Me.dcImpCodCred5 = New DataColumn("ImpCodCred5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCodCred5)
            ' CredReg, CredReg_Rid, ImpCampione, CredErog and CredErogdiCui are plain Int64
            ' amounts with no checks at column level.
            Me.dcCredReg = New DataColumn("CredReg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCredReg)
            Me.dcCredReg_Rid = New DataColumn("CredReg_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCredReg_Rid)
            Me.dcImpCampione = New DataColumn("ImpCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcImpCampione)
            Me.dcCredErog = New DataColumn("CredErog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCredErog)
            Me.dcCredErogdiCui = New DataColumn("CredErogdiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCredErogdiCui)
            ' CalcValRegPro is Int16 and its setter has no option check.
            Me.dcCalcValRegPro = New DataColumn("CalcValRegPro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.dcCalcValRegPro)
            ' Sys_NumArc has up to 3 characters and is the fifth key column. It carries no "PK"
            ' extended property, but the primary key below still makes it non-null.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3

            Me.Columns.Add(Me.dcSys_NumArc)
            ' Not part of the key and not covered by any unique constraint. With seed 1 and step
            ' 1, the first row created gets 1 and the next 2. When a row arrives with a larger
            ' explicit value, such as 40, the next generated value moves past it to 41.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1

            Me.Columns.Add(Me.dcSys_Identity)
            ' AllowDBNull is False and the column has no default, so a row whose Sys_NumDic was
            ' never set is refused by Add_760_041Row with NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False

            ' The order of these Add calls fixes each column's ordinal and its element order in
            ' XML, so positional code that reads columns depends on it.
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The last argument True makes this constraint the primary key. That enables Rows.Find
            ' in FindByKey and stops the five columns from taking DBNull. The column order here is
            ' the order in which FindByKey passes bridator values.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_041", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field. It is Nothing until InitClass or
        ''' InitVars has bound that field, and the typed row properties read the columns through
        ''' these properties.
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

        ''' <summary>
        ''' ChiavePadreDicColumn and the next three, with Sys_NumArcColumn, are the columns of the
        ''' primary key, in FindByKey's argument order.
        ''' </summary>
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property Calc_RColumn() As DataColumn
            Get
                Return Me.dcCalc_R
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        Public ReadOnly Property AltriCasiColumn() As DataColumn
            Get
                Return Me.dcAltriCasi
            End Get
        End Property

        ''' <summary>
        ''' ValTotProColumn returns a Decimal column, while ValTotPro_RidColumn returns an Int64
        ''' column. Code that copies between the two must convert the value.
        ''' </summary>
        Public ReadOnly Property ValTotProColumn() As DataColumn
            Get
                Return Me.dcValTotPro
            End Get
        End Property

        Public ReadOnly Property ImpTotRipColumn() As DataColumn
            Get
                Return Me.dcImpTotRip
            End Get
        End Property

        Public ReadOnly Property RipTotColumn() As DataColumn
            Get
                Return Me.dcRipTot
            End Get
        End Property

        Public ReadOnly Property ImpRegRipColumn() As DataColumn
            Get
                Return Me.dcImpRegRip
            End Get
        End Property

        Public ReadOnly Property ValRegProColumn() As DataColumn
            Get
                Return Me.dcValRegPro
            End Get
        End Property

        Public ReadOnly Property RipGEIEColumn() As DataColumn
            Get
                Return Me.dcRipGEIE
            End Get
        End Property

        Public ReadOnly Property QuotaGeieColumn() As DataColumn
            Get
                Return Me.dcQuotaGeie
            End Get
        End Property

        Public ReadOnly Property DedRegioColumn() As DataColumn
            Get
                Return Me.dcDedRegio
            End Get
        End Property

        Public ReadOnly Property CalcGEIEColumn() As DataColumn
            Get
                Return Me.dcCalcGEIE
            End Get
        End Property

        Public ReadOnly Property BaseIrapColumn() As DataColumn
            Get
                Return Me.dcBaseIrap
            End Get
        End Property

        Public ReadOnly Property CalcCodAliquotaColumn() As DataColumn
            Get
                Return Me.dcCalcCodAliquota
            End Get
        End Property

        Public ReadOnly Property ConvCodAliColumn() As DataColumn
            Get
                Return Me.dcConvCodAli
            End Get
        End Property

        Public ReadOnly Property AgevTerrColumn() As DataColumn
            Get
                Return Me.dcAgevTerr
            End Get
        End Property

        Public ReadOnly Property StampaXXColumn() As DataColumn
            Get
                Return Me.dcStampaXX
            End Get
        End Property

        Public ReadOnly Property AliManualeColumn() As DataColumn
            Get
                Return Me.dcAliManuale
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property

        Public ReadOnly Property SaldoColumn() As DataColumn
            Get
                Return Me.dcSaldo
            End Get
        End Property

        Public ReadOnly Property ValTotPro_RidColumn() As DataColumn
            Get
                Return Me.dcValTotPro_Rid
            End Get
        End Property

        Public ReadOnly Property ImpTotRip_RidColumn() As DataColumn
            Get
                Return Me.dcImpTotRip_Rid
            End Get
        End Property

        Public ReadOnly Property ImpRegRip_RidColumn() As DataColumn
            Get
                Return Me.dcImpRegRip_Rid
            End Get
        End Property

        Public ReadOnly Property ValRegPro_RidColumn() As DataColumn
            Get
                Return Me.dcValRegPro_Rid
            End Get
        End Property

        Public ReadOnly Property QuotaGeie_RidColumn() As DataColumn
            Get
                Return Me.dcQuotaGeie_Rid
            End Get
        End Property

        Public ReadOnly Property DedRegio_RidColumn() As DataColumn
            Get
                Return Me.dcDedRegio_Rid
            End Get
        End Property

        Public ReadOnly Property CalcBaseIrap_RidColumn() As DataColumn
            Get
                Return Me.dcCalcBaseIrap_Rid
            End Get
        End Property

        Public ReadOnly Property BaseIrap_RidColumn() As DataColumn
            Get
                Return Me.dcBaseIrap_Rid
            End Get
        End Property

        Public ReadOnly Property AliManuale_RidColumn() As DataColumn
            Get
                Return Me.dcAliManuale_Rid
            End Get
        End Property

        Public ReadOnly Property Aliquota_RidColumn() As DataColumn
            Get
                Return Me.dcAliquota_Rid
            End Get
        End Property

        Public ReadOnly Property ImpNetta_RidColumn() As DataColumn
            Get
                Return Me.dcImpNetta_Rid
            End Get
        End Property

        Public ReadOnly Property Saldo_RidColumn() As DataColumn
            Get
                Return Me.dcSaldo_Rid
            End Get
        End Property

        Public ReadOnly Property N1AccIrapColumn() As DataColumn
            Get
                Return Me.dcN1AccIrap
            End Get
        End Property

        Public ReadOnly Property N2AccIrapColumn() As DataColumn
            Get
                Return Me.dcN2AccIrap
            End Get
        End Property

        Public ReadOnly Property Abbattimento_CIColumn() As DataColumn
            Get
                Return Me.dcAbbattimento_CI
            End Get
        End Property

        Public ReadOnly Property ImpNettaColumn() As DataColumn
            Get
                Return Me.dcImpNetta
            End Get
        End Property

        Public ReadOnly Property DedRegColumn() As DataColumn
            Get
                Return Me.dcDedReg
            End Get
        End Property

        Public ReadOnly Property ImpLorda_RidColumn() As DataColumn
            Get
                Return Me.dcImpLorda_Rid
            End Get
        End Property

        Public ReadOnly Property DedReg_RidColumn() As DataColumn
            Get
                Return Me.dcDedReg_Rid
            End Get
        End Property

        Public ReadOnly Property CodDed1Column() As DataColumn
            Get
                Return Me.dcCodDed1
            End Get
        End Property

        Public ReadOnly Property ImpCodDed1Column() As DataColumn
            Get
                Return Me.dcImpCodDed1
            End Get
        End Property

        Public ReadOnly Property CodDed2Column() As DataColumn
            Get
                Return Me.dcCodDed2
            End Get
        End Property

        Public ReadOnly Property ImpCodDed2Column() As DataColumn
            Get
                Return Me.dcImpCodDed2
            End Get
        End Property

        Public ReadOnly Property CodDed3Column() As DataColumn
            Get
                Return Me.dcCodDed3
            End Get
        End Property

        Public ReadOnly Property ImpCodDed3Column() As DataColumn
            Get
                Return Me.dcImpCodDed3
            End Get
        End Property

        Public ReadOnly Property CodDed4Column() As DataColumn
            Get
                Return Me.dcCodDed4
            End Get
        End Property

        Public ReadOnly Property ImpCodDed4Column() As DataColumn
            Get
                Return Me.dcImpCodDed4
            End Get
        End Property

        Public ReadOnly Property CodDed5Column() As DataColumn
            Get
                Return Me.dcCodDed5
            End Get
        End Property

        Public ReadOnly Property ImpCodDed5Column() As DataColumn
            Get
                Return Me.dcImpCodDed5
            End Get
        End Property

        Public ReadOnly Property CodDispColumn() As DataColumn
            Get
                Return Me.dcCodDisp
            End Get
        End Property

        Public ReadOnly Property CodDet1Column() As DataColumn
            Get
                Return Me.dcCodDet1
            End Get
        End Property

        Public ReadOnly Property ImpCodDet1Column() As DataColumn
            Get
                Return Me.dcImpCodDet1
            End Get
        End Property

        Public ReadOnly Property CodDet2Column() As DataColumn
            Get
                Return Me.dcCodDet2
            End Get
        End Property

        Public ReadOnly Property ImpCodDet2Column() As DataColumn
            Get
                Return Me.dcImpCodDet2
            End Get
        End Property

        Public ReadOnly Property CodDet3Column() As DataColumn
            Get
                Return Me.dcCodDet3
            End Get
        End Property

        Public ReadOnly Property ImpCodDet3Column() As DataColumn
            Get
                Return Me.dcImpCodDet3
            End Get
        End Property

        Public ReadOnly Property CodDet4Column() As DataColumn
            Get
                Return Me.dcCodDet4
            End Get
        End Property

        Public ReadOnly Property ImpCodDet4Column() As DataColumn
            Get
                Return Me.dcImpCodDet4
            End Get
        End Property

        Public ReadOnly Property CodDet5Column() As DataColumn
            Get
                Return Me.dcCodDet5
            End Get
        End Property

        Public ReadOnly Property ImpCodDet5Column() As DataColumn
            Get
                Return Me.dcImpCodDet5
            End Get
        End Property

        Public ReadOnly Property FlagGEIEColumn() As DataColumn
            Get
                Return Me.dcFlagGEIE
            End Get
        End Property

        Public ReadOnly Property CodCred1Column() As DataColumn
            Get
                Return Me.dcCodCred1
            End Get
        End Property

        Public ReadOnly Property ImpCodCred1Column() As DataColumn
            Get
                Return Me.dcImpCodCred1
            End Get
        End Property

        Public ReadOnly Property CodCred2Column() As DataColumn
            Get
                Return Me.dcCodCred2
            End Get
        End Property

        Public ReadOnly Property ImpCodCred2Column() As DataColumn
            Get
                Return Me.dcImpCodCred2
            End Get
        End Property

        Public ReadOnly Property CodCred3Column() As DataColumn
            Get
                Return Me.dcCodCred3
            End Get
        End Property

        Public ReadOnly Property ImpCodCred3Column() As DataColumn
            Get
                Return Me.dcImpCodCred3
            End Get
        End Property

        Public ReadOnly Property CodCred4Column() As DataColumn
            Get
                Return Me.dcCodCred4
            End Get
        End Property

        Public ReadOnly Property ImpCodCred4Column() As DataColumn
            Get
                Return Me.dcImpCodCred4
            End Get
        End Property

        Public ReadOnly Property CodCred5Column() As DataColumn
            Get
                Return Me.dcCodCred5
            End Get
        End Property

        Public ReadOnly Property ImpCodCred5Column() As DataColumn
            Get
                Return Me.dcImpCodCred5
            End Get
        End Property

        Public ReadOnly Property CredRegColumn() As DataColumn
            Get
                Return Me.dcCredReg
            End Get
        End Property

        Public ReadOnly Property CredReg_RidColumn() As DataColumn
            Get
                Return Me.dcCredReg_Rid
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As DataColumn
            Get
                Return Me.dcImpCampione
            End Get
        End Property

        Public ReadOnly Property CredErogColumn() As DataColumn
            Get
                Return Me.dcCredErog
            End Get
        End Property

        Public ReadOnly Property CredErogdiCuiColumn() As DataColumn
            Get
                Return Me.dcCredErogdiCui
            End Get
        End Property

        Public ReadOnly Property CalcValRegProColumn() As DataColumn
            Get
                Return Me.dcCalcValRegPro
            End Get
        End Property

        ''' <summary>
        ''' The fifth key column. Changing its value on a row moves that row to a different key.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn returns the auto-increment column. Its values are set by the table
        ''' when a row is created, not by the key.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDicColumn returns the non-null column that every row needs before it is added.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count counts rows in every state still held by the table, so rows marked Deleted
        ''' but not yet accepted are included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, starting from 0. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException. A Deleted row is returned too, and reading bridator fields throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_041Row
            Get
                ' No range check of its own. Rows(index) throws for a bad index, and the cast
                ' succeeds because NewRowFromBuilder builds every row of this table as
                ' _760_041Row.
                Return CType(Me.Rows(index), _760_041Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure without rows, and InitVars then binds the copy's
        ''' fields to its own columns, the same reason as in the DataSet's Clone.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tbl As _760_041DataTable
            tbl = CType(MyBase.Clone, _760_041DataTable)
            tbl.InitVars()
            Return tbl
        End Function

        ''' <summary>
        ''' The row returned is detached. It already has bridator Sys_Identity value and accepts the
        ''' typed setters, but key uniqueness and non-null checks apply only when it is passed to
        ''' Add_760_041Row.
        ''' </summary>
        Public Function New_760_041Row() As _760_041Row
            ' NewRow goes through NewRowFromBuilder, so the cast to _760_041Row succeeds.
            Return CType(Me.NewRow, _760_041Row)
        End Function

        Public Sub Remove_760_041Row(ByVal row As _760_041Row)
            ' DataRowCollection.Remove takes the row out of the table at once, without leaving a
            ' Deleted row behind. A later GetChanges or update therefore sees no deletion for it;
            ' use Delete on the row when the deletion must be tracked.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_041Row(ByVal row As _760_041Row)

            ' With EnforceConstraints True, this throws ConstraintException when another row
            ' already has the same five key values, and NoNullAllowedException when a key column
            ' or Sys_NumDic is DBNull. On either failure the row stays detached.
            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates DataRow objects. A For Each that types bridator variable as _760_041Row relies on
        ''' NewRowFromBuilder making every row of this table that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' DataRowCollection's enumerator also yields rows marked Deleted. Adding or removing
            ' rows while the enumeration runs makes the enumerator throw.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates, whether from NewRow, Load, Merge or deserialization,
            ' is built here, which is what lets the casts in Item, New_760_041Row and FindByKey
            ' succeed.
            Return New _760_041Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which type to use when it creates row arrays, such as the result of
            ' Select, so those arrays hold _760_041Row elements.
            Return GetType(_760_041Row)
        End Function


        ''' <summary>
        ''' Rows.Find uses the primary key from InitClass, so the values must follow its column
        ''' order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. It
        ''' returns Nothing when no row matches, and string matching follows the table's
        ''' CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_041Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_041Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row. Every property reads and writes through the column fields of bridator own table, so a
    ''' row works only once that table's fields are bound.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_041Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cached once by the constructor. Each property reads its DataColumn
        ''' from this table's cached fields, so after Clone or deserialization those fields must
        ''' already be rebound by InitVars.
        ''' </summary>
        Private dt760_041 As _760_041DataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so Me.Table is always the typed table and the
        ''' cast cannot fail here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt760_041 = CType(Me.Table, _760_041DataTable)

        End Sub

        ''' <summary>
        ''' Every property follows this pattern. The getter passes the current cell value and the
        ''' column name to a typed GetField helper of DataRowBase, and the setter passes the current
        ''' value, the new value and the column name to SetField. Reading Me.Item first means that
        ''' even a write to a Deleted row throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.FLAGColumn), Me.dt760_041.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' FLAG's column allows one character, so a longer string is refused by the
                ' DataColumn when the value is stored.
                Me.SetField(Me.Item(Me.dt760_041.FLAGColumn), Value, Me.dt760_041.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar holds up to 6 characters. The content is not checked here.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.DatVarColumn), Me.dt760_041.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.DatVarColumn), Value, Me.dt760_041.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar holds up to 4 characters.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.OraVarColumn), Me.dt760_041.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.OraVarColumn), Value, Me.dt760_041.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit holds one character, like FLAG.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.FlagEditColumn), Me.dt760_041.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.FlagEditColumn), Value, Me.dt760_041.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First key column. Changing it on an attached row rechecks the unique key, and FindByKey
        ''' with the old value no longer finds the row.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.ChiavePadreDicColumn), Me.dt760_041.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.ChiavePadreDicColumn), Value, Me.dt760_041.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key column, up to 3 characters. A change that makes all five key values equal to
        ''' another row's is refused while constraints are enforced.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.ChiavePadreCustomColumn), Me.dt760_041.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.ChiavePadreCustomColumn), Value, Me.dt760_041.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key column, up to 3 characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.ChiaveCustomColumn), Me.dt760_041.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.ChiaveCustomColumn), Value, Me.dt760_041.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fourth key column, up to 4 characters.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.ChiaveMovColumn), Me.dt760_041.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.ChiaveMovColumn), Value, Me.dt760_041.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort, the Int16 helper also used by the other Int16 properties.
        ''' </summary>
        Public Property Calc_R() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.Calc_RColumn), Me.dt760_041.Calc_RColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' String.Contains checks Value.ToString() as a substring of "0|1". 0 gives "0"
                    ' and passes, while 2 gives "2" and fails; a two-digit value such as 10 also
                    ' fails because "10" does not occur in "0|1".
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_R della tabella 760_041", Value.ToString()))
                    ' Leaves the property without calling SetField, so the row keeps its previous
                    ' Calc_R and the caller gets no exception.
                    Exit Property
                End If

                Me.SetField(Me.Item(Me.dt760_041.Calc_RColumn), Value, Me.dt760_041.Calc_RColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodReg holds up to 2 characters.
        ''' </summary>
        Public Property CodReg() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodRegColumn), Me.dt760_041.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodRegColumn), Value, Me.dt760_041.CodRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Regione holds up to 25 characters, and nothing ties it to CodReg.
        ''' </summary>
        Public Property Regione() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.RegioneColumn), Me.dt760_041.RegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.RegioneColumn), Value, Me.dt760_041.RegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAtt holds up to 5 characters.
        ''' </summary>
        Public Property CodAtt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodAttColumn), Me.dt760_041.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodAttColumn), Value, Me.dt760_041.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property AltriCasi() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.AltriCasiColumn), Me.dt760_041.AltriCasiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|2|3").Contains(Value.ToString()) Then
                    ' Reached for values such as 1, 4 or -2. The row keeps bridator previous AltriCasi
                    ' value, and only the message tells the user the value was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AltriCasi della tabella 760_041", Value.ToString()))
                    Exit Property
                End If

                ' Reached only for 0, 2 or 3. A 3 passes because "0|2|3".Contains("3") is True.
                Me.SetField(Me.Item(Me.dt760_041.AltriCasiColumn), Value, Me.dt760_041.AltriCasiColumn.ColumnName)
            End Set
        End Property

        Public Property ValTotPro() As System.Decimal
            Get
                ' The parameterless getter passes False as the third argument. The overload below
                ' lets the caller choose that flag, and ValTotPro equals ValTotPro(False).
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ValTotProColumn), Me.dt760_041.ValTotProColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.ValTotProColumn), Value, Me.dt760_041.ValTotProColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that differs only in forwarding bolNegative to GetFieldDec. Like
        ''' every overload of this kind in the class, it has no setter.
        ''' </summary>
        Public ReadOnly Property ValTotPro(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ValTotProColumn), Me.dt760_041.ValTotProColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal, read through GetFieldDec with False for the flag.
        ''' </summary>
        Public Property ImpTotRip() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpTotRipColumn), Me.dt760_041.ImpTotRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.ImpTotRipColumn), Value, Me.dt760_041.ImpTotRipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpTotRip(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpTotRipColumn), Me.dt760_041.ImpTotRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 with the same 0 or 1 check as Calc_R.
        ''' </summary>
        Public Property RipTot() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.RipTotColumn), Me.dt760_041.RipTotColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' For a refused RipTot the message names the column, and RipTot keeps its
                    ' previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipTot della tabella 760_041", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me.Item(Me.dt760_041.RipTotColumn), Value, Me.dt760_041.RipTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal, although the matching ImpRegRip_Rid below is Int64.
        ''' </summary>
        Public Property ImpRegRip() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpRegRipColumn), Me.dt760_041.ImpRegRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.ImpRegRipColumn), Value, Me.dt760_041.ImpRegRipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRegRip(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpRegRipColumn), Me.dt760_041.ImpRegRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 and read through GetFieldlong. ValRegPro(False) returns the same as this property.
        ''' </summary>
        Public Property ValRegPro() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValRegProColumn), Me.dt760_041.ValRegProColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ValRegProColumn), Value, Me.dt760_041.ValRegProColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValRegPro(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValRegProColumn), Me.dt760_041.ValRegProColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RipGEIE has no option check, so any Int16 reaches SetField.
        ''' </summary>
        Public Property RipGEIE() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.RipGEIEColumn), Me.dt760_041.RipGEIEColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.RipGEIEColumn), Value, Me.dt760_041.RipGEIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' QuotaGeie is Int64 and takes the flag overload the same way as the other Int64 amounts.
        ''' </summary>
        Public Property QuotaGeie() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.QuotaGeieColumn), Me.dt760_041.QuotaGeieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.QuotaGeieColumn), Value, Me.dt760_041.QuotaGeieColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaGeie(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.QuotaGeieColumn), Me.dt760_041.QuotaGeieColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DedRegio is Int64. It is a separate column from DedReg further down.
        ''' </summary>
        Public Property DedRegio() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegioColumn), Me.dt760_041.DedRegioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.DedRegioColumn), Value, Me.dt760_041.DedRegioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedRegio(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegioColumn), Me.dt760_041.DedRegioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcGEIE has no option check.
        ''' </summary>
        Public Property CalcGEIE() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.CalcGEIEColumn), Me.dt760_041.CalcGEIEColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.CalcGEIEColumn), Value, Me.dt760_041.CalcGEIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BaseIrap is Int64 and has the usual flag overload.
        ''' </summary>
        Public Property BaseIrap() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.BaseIrapColumn), Me.dt760_041.BaseIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.BaseIrapColumn), Value, Me.dt760_041.BaseIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BaseIrap(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.BaseIrapColumn), Me.dt760_041.BaseIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accepts only 0 or 3. For example 1 gives "1", which is not in "0|3", so the message is
        ''' shown.
        ''' </summary>
        Public Property CalcCodAliquota() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.CalcCodAliquotaColumn), Me.dt760_041.CalcCodAliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|3").Contains(Value.ToString()) Then
                    ' The message names CalcCodAliquota and the refused value, and the cell is not
                    ' changed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcCodAliquota della tabella 760_041", Value.ToString()))
                    Exit Property
                End If

                ' Reached for 0 and 3 only.
                Me.SetField(Me.Item(Me.dt760_041.CalcCodAliquotaColumn), Value, Me.dt760_041.CalcCodAliquotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConvCodAli holds one character.
        ''' </summary>
        Public Property ConvCodAli() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.ConvCodAliColumn), Me.dt760_041.ConvCodAliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.ConvCodAliColumn), Value, Me.dt760_041.ConvCodAliColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AgevTerr holds up to 6 characters.
        ''' </summary>
        Public Property AgevTerr() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.AgevTerrColumn), Me.dt760_041.AgevTerrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.AgevTerrColumn), Value, Me.dt760_041.AgevTerrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StampaXX accepts 0 or 1.
        ''' </summary>
        Public Property StampaXX() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.StampaXXColumn), Me.dt760_041.StampaXXColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' A refused StampaXX value, such as 5, is reported here and the previous value
                    ' is kept.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StampaXX della tabella 760_041", Value.ToString()))
                    Exit Property
                End If

                Me.SetField(Me.Item(Me.dt760_041.StampaXXColumn), Value, Me.dt760_041.StampaXXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AliManuale has no option check, unlike StampaXX just above.
        ''' </summary>
        Public Property AliManuale() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.AliManualeColumn), Me.dt760_041.AliManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.AliManualeColumn), Value, Me.dt760_041.AliManualeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Aliquota is Decimal, so fractional values are kept as given.
        ''' </summary>
        Public Property Aliquota() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.AliquotaColumn), Me.dt760_041.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.AliquotaColumn), Value, Me.dt760_041.AliquotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.AliquotaColumn), Me.dt760_041.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpLorda is Int64.
        ''' </summary>
        Public Property ImpLorda() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpLordaColumn), Me.dt760_041.ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpLordaColumn), Value, Me.dt760_041.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpLordaColumn), Me.dt760_041.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Saldo is Int64, so a caller holding a Decimal must convert it before assigning.
        ''' </summary>
        Public Property Saldo() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.SaldoColumn), Me.dt760_041.SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.SaldoColumn), Value, Me.dt760_041.SaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Saldo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.SaldoColumn), Me.dt760_041.SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 here while ValTotPro is Decimal, so moving a value between the two needs a
        ''' conversion that drops any fraction.
        ''' </summary>
        Public Property ValTotPro_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValTotPro_RidColumn), Me.dt760_041.ValTotPro_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ValTotPro_RidColumn), Value, Me.dt760_041.ValTotPro_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValTotPro_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValTotPro_RidColumn), Me.dt760_041.ValTotPro_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stays Decimal, like ImpTotRip.
        ''' </summary>
        Public Property ImpTotRip_Rid() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpTotRip_RidColumn), Me.dt760_041.ImpTotRip_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.ImpTotRip_RidColumn), Value, Me.dt760_041.ImpTotRip_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpTotRip_Rid(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.ImpTotRip_RidColumn), Me.dt760_041.ImpTotRip_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 while ImpRegRip is Decimal.
        ''' </summary>
        Public Property ImpRegRip_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpRegRip_RidColumn), Me.dt760_041.ImpRegRip_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpRegRip_RidColumn), Value, Me.dt760_041.ImpRegRip_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRegRip_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpRegRip_RidColumn), Me.dt760_041.ImpRegRip_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValRegPro_Rid is Int64, like ValRegPro.
        ''' </summary>
        Public Property ValRegPro_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValRegPro_RidColumn), Me.dt760_041.ValRegPro_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ValRegPro_RidColumn), Value, Me.dt760_041.ValRegPro_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValRegPro_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ValRegPro_RidColumn), Me.dt760_041.ValRegPro_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuotaGeie_Rid is Int64.
        ''' </summary>
        Public Property QuotaGeie_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.QuotaGeie_RidColumn), Me.dt760_041.QuotaGeie_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.QuotaGeie_RidColumn), Value, Me.dt760_041.QuotaGeie_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaGeie_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.QuotaGeie_RidColumn), Me.dt760_041.QuotaGeie_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DedRegio_Rid is Int64.
        ''' </summary>
        Public Property DedRegio_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegio_RidColumn), Me.dt760_041.DedRegio_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.DedRegio_RidColumn), Value, Me.dt760_041.DedRegio_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedRegio_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegio_RidColumn), Me.dt760_041.DedRegio_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcBaseIrap_Rid is Int16 with no option check and no flag overload, since that overload
        ''' exists only for Decimal and Int64 columns.
        ''' </summary>
        Public Property CalcBaseIrap_Rid() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.CalcBaseIrap_RidColumn), Me.dt760_041.CalcBaseIrap_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.CalcBaseIrap_RidColumn), Value, Me.dt760_041.CalcBaseIrap_RidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BaseIrap_Rid is Int64 and has the flag overload.
        ''' </summary>
        Public Property BaseIrap_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.BaseIrap_RidColumn), Me.dt760_041.BaseIrap_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.BaseIrap_RidColumn), Value, Me.dt760_041.BaseIrap_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BaseIrap_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.BaseIrap_RidColumn), Me.dt760_041.BaseIrap_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AliManuale_Rid has no option check.
        ''' </summary>
        Public Property AliManuale_Rid() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.AliManuale_RidColumn), Me.dt760_041.AliManuale_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.AliManuale_RidColumn), Value, Me.dt760_041.AliManuale_RidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Aliquota_Rid is Decimal.
        ''' </summary>
        Public Property Aliquota_Rid() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.Aliquota_RidColumn), Me.dt760_041.Aliquota_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.Aliquota_RidColumn), Value, Me.dt760_041.Aliquota_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota_Rid(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.Aliquota_RidColumn), Me.dt760_041.Aliquota_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpNetta_Rid is Int64.
        ''' </summary>
        Public Property ImpNetta_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpNetta_RidColumn), Me.dt760_041.ImpNetta_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpNetta_RidColumn), Value, Me.dt760_041.ImpNetta_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpNetta_RidColumn), Me.dt760_041.ImpNetta_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Saldo_Rid is Int64.
        ''' </summary>
        Public Property Saldo_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.Saldo_RidColumn), Me.dt760_041.Saldo_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.Saldo_RidColumn), Value, Me.dt760_041.Saldo_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Saldo_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.Saldo_RidColumn), Me.dt760_041.Saldo_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1AccIrap is Decimal and read through GetFieldDec.
        ''' </summary>
        Public Property N1AccIrap() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.N1AccIrapColumn), Me.dt760_041.N1AccIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.N1AccIrapColumn), Value, Me.dt760_041.N1AccIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1AccIrap(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.N1AccIrapColumn), Me.dt760_041.N1AccIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2AccIrap is Decimal, like N1AccIrap.
        ''' </summary>
        Public Property N2AccIrap() As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.N2AccIrapColumn), Me.dt760_041.N2AccIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me.Item(Me.dt760_041.N2AccIrapColumn), Value, Me.dt760_041.N2AccIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2AccIrap(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_041.N2AccIrapColumn), Me.dt760_041.N2AccIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Abbattimento_CI is Int64.
        ''' </summary>
        Public Property Abbattimento_CI() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.Abbattimento_CIColumn), Me.dt760_041.Abbattimento_CIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.Abbattimento_CIColumn), Value, Me.dt760_041.Abbattimento_CIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Abbattimento_CI(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.Abbattimento_CIColumn), Me.dt760_041.Abbattimento_CIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpNetta is Int64.
        ''' </summary>
        Public Property ImpNetta() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpNettaColumn), Me.dt760_041.ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpNettaColumn), Value, Me.dt760_041.ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpNettaColumn), Me.dt760_041.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DedReg is Int64. It is a separate column from DedRegio above.
        ''' </summary>
        Public Property DedReg() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegColumn), Me.dt760_041.DedRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.DedRegColumn), Value, Me.dt760_041.DedRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedReg(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedRegColumn), Me.dt760_041.DedRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpLorda_Rid is Int64.
        ''' </summary>
        Public Property ImpLorda_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpLorda_RidColumn), Me.dt760_041.ImpLorda_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpLorda_RidColumn), Value, Me.dt760_041.ImpLorda_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpLorda_RidColumn), Me.dt760_041.ImpLorda_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DedReg_Rid is Int64.
        ''' </summary>
        Public Property DedReg_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedReg_RidColumn), Me.dt760_041.DedReg_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.DedReg_RidColumn), Value, Me.dt760_041.DedReg_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedReg_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.DedReg_RidColumn), Me.dt760_041.DedReg_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of five numbered deduction codes, each up to 6 characters. CodDed1 and ImpCodDed1
        ''' are set independently.
        ''' </summary>
        Public Property CodDed1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDed1Column), Me.dt760_041.CodDed1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDed1Column), Value, Me.dt760_041.CodDed1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount paired by name with CodDed1. Setting it does not require CodDed1 to be filled in.
        ''' </summary>
        Public Property ImpCodDed1() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed1Column), Me.dt760_041.ImpCodDed1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDed1Column), Value, Me.dt760_041.ImpCodDed1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed1Column), Me.dt760_041.ImpCodDed1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDed2 holds up to 6 characters.
        ''' </summary>
        Public Property CodDed2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDed2Column), Me.dt760_041.CodDed2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDed2Column), Value, Me.dt760_041.CodDed2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDed2 is Int64.
        ''' </summary>
        Public Property ImpCodDed2() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed2Column), Me.dt760_041.ImpCodDed2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDed2Column), Value, Me.dt760_041.ImpCodDed2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed2Column), Me.dt760_041.ImpCodDed2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDed3 holds up to 6 characters.
        ''' </summary>
        Public Property CodDed3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDed3Column), Me.dt760_041.CodDed3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDed3Column), Value, Me.dt760_041.CodDed3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDed3 is Int64.
        ''' </summary>
        Public Property ImpCodDed3() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed3Column), Me.dt760_041.ImpCodDed3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDed3Column), Value, Me.dt760_041.ImpCodDed3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed3Column), Me.dt760_041.ImpCodDed3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDed4 holds up to 6 characters.
        ''' </summary>
        Public Property CodDed4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDed4Column), Me.dt760_041.CodDed4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDed4Column), Value, Me.dt760_041.CodDed4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDed4 is Int64.
        ''' </summary>
        Public Property ImpCodDed4() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed4Column), Me.dt760_041.ImpCodDed4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDed4Column), Value, Me.dt760_041.ImpCodDed4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed4Column), Me.dt760_041.ImpCodDed4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDed5 is the last deduction code. There is no sixth pair.
        ''' </summary>
        Public Property CodDed5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDed5Column), Me.dt760_041.CodDed5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDed5Column), Value, Me.dt760_041.CodDed5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDed5 is Int64.
        ''' </summary>
        Public Property ImpCodDed5() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed5Column), Me.dt760_041.ImpCodDed5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDed5Column), Value, Me.dt760_041.ImpCodDed5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDed5Column), Me.dt760_041.ImpCodDed5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDisp holds up to 6 characters and has no amount property.
        ''' </summary>
        Public Property CodDisp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDispColumn), Me.dt760_041.CodDispColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDispColumn), Value, Me.dt760_041.CodDispColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of five numbered detail codes, each up to 6 characters.
        ''' </summary>
        Public Property CodDet1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDet1Column), Me.dt760_041.CodDet1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDet1Column), Value, Me.dt760_041.CodDet1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount paired by name with CodDet1. It has no check against that code.
        ''' </summary>
        Public Property ImpCodDet1() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet1Column), Me.dt760_041.ImpCodDet1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDet1Column), Value, Me.dt760_041.ImpCodDet1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet1Column), Me.dt760_041.ImpCodDet1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDet2 holds up to 6 characters.
        ''' </summary>
        Public Property CodDet2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDet2Column), Me.dt760_041.CodDet2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDet2Column), Value, Me.dt760_041.CodDet2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDet2 is Int64.
        ''' </summary>
        Public Property ImpCodDet2() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet2Column), Me.dt760_041.ImpCodDet2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDet2Column), Value, Me.dt760_041.ImpCodDet2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet2Column), Me.dt760_041.ImpCodDet2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDet3 holds up to 6 characters.
        ''' </summary>
        Public Property CodDet3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDet3Column), Me.dt760_041.CodDet3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDet3Column), Value, Me.dt760_041.CodDet3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDet3 is Int64.
        ''' </summary>
        Public Property ImpCodDet3() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet3Column), Me.dt760_041.ImpCodDet3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDet3Column), Value, Me.dt760_041.ImpCodDet3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet3Column), Me.dt760_041.ImpCodDet3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDet4 holds up to 6 characters.
        ''' </summary>
        Public Property CodDet4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDet4Column), Me.dt760_041.CodDet4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDet4Column), Value, Me.dt760_041.CodDet4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDet4 is Int64.
        ''' </summary>
        Public Property ImpCodDet4() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet4Column), Me.dt760_041.ImpCodDet4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDet4Column), Value, Me.dt760_041.ImpCodDet4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet4Column), Me.dt760_041.ImpCodDet4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodDet5 is the last detail code.
        ''' </summary>
        Public Property CodDet5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodDet5Column), Me.dt760_041.CodDet5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodDet5Column), Value, Me.dt760_041.CodDet5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodDet5 is Int64.
        ''' </summary>
        Public Property ImpCodDet5() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet5Column), Me.dt760_041.ImpCodDet5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodDet5Column), Value, Me.dt760_041.ImpCodDet5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodDet5Column), Me.dt760_041.ImpCodDet5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FlagGEIE accepts 0 or 1 in the setter. RipGEIE and CalcGEIE above have no such check.
        ''' </summary>
        Public Property FlagGEIE() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.FlagGEIEColumn), Me.dt760_041.FlagGEIEColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                'VALIDAZIONE DELLE OPZIONI
                If Not ("0|1").Contains(Value.ToString()) Then
                    ' For example 2 or -1 lands here, and FlagGEIE keeps bridator previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FlagGEIE della tabella 760_041", Value.ToString()))
                    Exit Property
                End If

                ' Reached only for 0 or 1.
                Me.SetField(Me.Item(Me.dt760_041.FlagGEIEColumn), Value, Me.dt760_041.FlagGEIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of five numbered credit codes, each up to 6 characters.
        ''' </summary>
        Public Property CodCred1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodCred1Column), Me.dt760_041.CodCred1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodCred1Column), Value, Me.dt760_041.CodCred1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount paired by name with CodCred1, set independently of it.
        ''' </summary>
        Public Property ImpCodCred1() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred1Column), Me.dt760_041.ImpCodCred1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodCred1Column), Value, Me.dt760_041.ImpCodCred1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred1Column), Me.dt760_041.ImpCodCred1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodCred2 holds up to 6 characters.
        ''' </summary>
        Public Property CodCred2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodCred2Column), Me.dt760_041.CodCred2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodCred2Column), Value, Me.dt760_041.CodCred2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodCred2 is Int64.
        ''' </summary>
        Public Property ImpCodCred2() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred2Column), Me.dt760_041.ImpCodCred2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodCred2Column), Value, Me.dt760_041.ImpCodCred2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred2Column), Me.dt760_041.ImpCodCred2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodCred3 holds up to 6 characters.
        ''' </summary>
        Public Property CodCred3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodCred3Column), Me.dt760_041.CodCred3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodCred3Column), Value, Me.dt760_041.CodCred3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodCred3 is Int64.
        ''' </summary>
        Public Property ImpCodCred3() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred3Column), Me.dt760_041.ImpCodCred3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodCred3Column), Value, Me.dt760_041.ImpCodCred3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred3Column), Me.dt760_041.ImpCodCred3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodCred4 holds up to 6 characters.
        ''' </summary>
        Public Property CodCred4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodCred4Column), Me.dt760_041.CodCred4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodCred4Column), Value, Me.dt760_041.CodCred4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodCred4 is Int64.
        ''' </summary>
        Public Property ImpCodCred4() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred4Column), Me.dt760_041.ImpCodCred4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodCred4Column), Value, Me.dt760_041.ImpCodCred4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred4Column), Me.dt760_041.ImpCodCred4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodCred5 is the last credit code.
        ''' </summary>
        Public Property CodCred5() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.CodCred5Column), Me.dt760_041.CodCred5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_041.CodCred5Column), Value, Me.dt760_041.CodCred5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpCodCred5 is Int64.
        ''' </summary>
        Public Property ImpCodCred5() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred5Column), Me.dt760_041.ImpCodCred5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCodCred5Column), Value, Me.dt760_041.ImpCodCred5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCodCred5Column), Me.dt760_041.ImpCodCred5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredReg is Int64.
        ''' </summary>
        Public Property CredReg() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredRegColumn), Me.dt760_041.CredRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.CredRegColumn), Value, Me.dt760_041.CredRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredReg(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredRegColumn), Me.dt760_041.CredRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredReg_Rid is Int64.
        ''' </summary>
        Public Property CredReg_Rid() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredReg_RidColumn), Me.dt760_041.CredReg_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.CredReg_RidColumn), Value, Me.dt760_041.CredReg_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredReg_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredReg_RidColumn), Me.dt760_041.CredReg_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpCampione is Int64.
        ''' </summary>
        Public Property ImpCampione() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCampioneColumn), Me.dt760_041.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.ImpCampioneColumn), Value, Me.dt760_041.ImpCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.ImpCampioneColumn), Me.dt760_041.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredErog is Int64.
        ''' </summary>
        Public Property CredErog() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredErogColumn), Me.dt760_041.CredErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.CredErogColumn), Value, Me.dt760_041.CredErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredErog(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredErogColumn), Me.dt760_041.CredErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredErogdiCui is Int64. No rule in this table compares it with CredErog.
        ''' </summary>
        Public Property CredErogdiCui() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredErogdiCuiColumn), Me.dt760_041.CredErogdiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_041.CredErogdiCuiColumn), Value, Me.dt760_041.CredErogdiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredErogdiCui(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_041.CredErogdiCuiColumn), Me.dt760_041.CredErogdiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcValRegPro is Int16 with no option check.
        ''' </summary>
        Public Property CalcValRegPro() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_041.CalcValRegProColumn), Me.dt760_041.CalcValRegProColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_041.CalcValRegProColumn), Value, Me.dt760_041.CalcValRegProColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fifth key column, up to 3 characters. It must hold a non-null value before the row is
        ''' added, and changing it on an attached row rechecks the key.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_041.Sys_NumArcColumn), Me.dt760_041.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me.Item(Me.dt760_041.Sys_NumArcColumn), Value, Me.dt760_041.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. The table fills it in when the row is created, and assigning a
        ''' value here overrides the generated one with no uniqueness check.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_041.Sys_IdentityColumn), Me.dt760_041.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me.Item(Me.dt760_041.Sys_IdentityColumn), Value, Me.dt760_041.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before Add_760_041Row, because the column refuses DBNull and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_041.Sys_NumDicColumn), Me.dt760_041.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me.Item(Me.dt760_041.Sys_NumDicColumn), Value, Me.dt760_041.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
