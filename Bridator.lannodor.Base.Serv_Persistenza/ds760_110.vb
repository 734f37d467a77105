' Typed DataSet around a single table named "760_110", whose column objects are cached in fields
' of the nested table class. A new instance builds its layout through InitClass. A deserialized
' instance rebuilds its layout from the "XmlSchema" string: it registers the typed table, merges
' the schema into it and binds the cached fields, then loads the rows. The dataset field dt760_110
' and the table's column fields are shared state, and they are only refreshed by the two InitVars
' methods. Any path that replaces tables or columns (deserialization, Clone) must therefore call
' InitVars after the columns exist, and the typed table must already be in Tables before Merge
' runs.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> Partial Public Class ds760_110
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or by InitVars. It is Nothing after
    ''' deserialization when the schema string has no table named "760_110".
    ''' </summary>
    Private dt760_110 As _760_110DataTable

    ''' <summary>
    ''' Builds a fresh instance: the base constructor runs first, then InitClass adds the default
    ''' table, so the property below is never Nothing on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, reached through the ISerializable pattern. GetValue throws a
    ''' SerializationException when the stream has no "XmlSchema" entry, so it only accepts data
    ''' written with that entry.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not schema Is Nothing Then
            Dim ds As System.Data.DataSet
            ds = New System.Data.DataSet()
            ' Reads the schema into a separate scratch DataSet, so this instance's Tables stay
            ' untouched until the typed table is registered.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table must be added before Merge. Merge matches tables by name, so it
            ' fills this typed instance instead of adding a plain DataTable, which would make the
            ' cast in InitVars throw InvalidCastException. The wrapper constructor only takes the
            ' name, so the table has no columns at this point.
            If Not (ds.Tables("760_110") Is Nothing) Then Tables.Add(New _760_110DataTable(ds.Tables("760_110")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies every table, column and constraint of the
            ' scratch set into this instance. The scratch set holds schema only, no rows.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because the column lookups in the table's InitVars need the merged
            ' columns to be present.
            Call InitVars()
        Else
            ' Without a schema string, the default layout from InitClass is used instead.
            Call InitClass()
        End If
        ' Loads the serialized row data last, in both branches, once the schema that the rows must
        ' fit is in place.
        Call GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through the table's InitVars, its column fields. It is
    ''' called by the deserialization constructor and by Clone. When Tables has no "760_110" table,
    ''' the field becomes Nothing and the table rebinding is skipped. A plain DataTable under that
    ''' name makes the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        dt760_110 = CType(Tables("760_110"), _760_110DataTable)

        If Not dt760_110 Is Nothing Then dt760_110.InitVars()
    End Sub

    Private Sub InitClass()
        ' A fixed name on this path only; a deserialized instance takes DataSetName from the
        ' schema instead.
        DataSetName = "ds760_110"
        EnforceConstraints = True

        ' The parameterless table constructor passes the name "760_110" to its base and runs the
        ' table's own InitClass. That name must equal the one InitVars looks up, or deserialized
        ' and cloned instances lose their cached table.
        dt760_110 = New _760_110DataTable()
        Tables.Add(dt760_110)
    End Sub

    ''' <summary>
    ''' DataSet consults this method and the next one to decide whether Tables and Relations are
    ''' written out as properties. Returning False keeps them out, so the layout comes from
    ''' InitClass or from the schema string.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type only, so a table of a derived type is not returned when bridator
    ''' base type is requested. Returns the first match, or Nothing when no table has that type.
    ''' objtype must derive from DataTableBase, or the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim t As System.Data.DataTable
        ' After deserialization, Tables can hold further plain tables merged from the schema, so
        ' every table is checked in collection order.
        For Each t In Me.Tables
            If CType(t.GetType, System.Type).Equals(objtype) Then Return CType(t, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field as it stands. Callers must allow for Nothing when a deserialized
    ''' schema lacked the "760_110" table.
    ''' </summary>
    Public ReadOnly Property _760_110() As _760_110DataTable
        Get
            Return dt760_110
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone creates a new instance and resets it before copying the schema. The clone's
    ''' cached table field can therefore still point at a table that is no longer in bridator Tables
    ''' collection. InitVars rebinds it to the copied table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_110 = CType(MyBase.Clone, ds760_110)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> Partial Public Class _760_110DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields are filled by InitVars. Each one stays Nothing until InitVars runs, or when
        ''' bridator column is missing from the schema.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' Fields are declared in the same order as the assignments in InitVars. Adding a column
        ''' means a field here, a matching lookup there, and the column in the schema.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcForza As System.Data.DataColumn
        Private dcCalc_D As System.Data.DataColumn
        Private dcD1_Agr As System.Data.DataColumn
        Private dcD1_Nor As System.Data.DataColumn
        Private dcD2_Agr As System.Data.DataColumn
        Private dcD2_Nor As System.Data.DataColumn
        Private dcD3_Agr As System.Data.DataColumn
        Private dcD3_Nor As System.Data.DataColumn
        Private dcD4_Agr As System.Data.DataColumn
        Private dcD4_Nor As System.Data.DataColumn
        Private dcD5_Agr As System.Data.DataColumn
        Private dcD5_Nor As System.Data.DataColumn
        Private dcD6_Agr As System.Data.DataColumn
        Private dcD6_Nor As System.Data.DataColumn
        Private dcTotDNor As System.Data.DataColumn
        ''' <summary>
        ''' The NumCapi fields come in pairs, NumCapiK and NumCapiNK, in the order 1, 2, 25, 3, 26,
        ''' …, 23, 46, 24. Each K from 2 to 23 is followed by K+23, which gives 24 pairs, and 1 and
        ''' 24 have no partner.
        ''' </summary>
        Private dcNumCapi1 As System.Data.DataColumn
        Private dcNumCapiN1 As System.Data.DataColumn
        Private dcNumCapi2 As System.Data.DataColumn
        Private dcNumCapiN2 As System.Data.DataColumn
        Private dcNumCapi25 As System.Data.DataColumn
        Private dcNumCapiN25 As System.Data.DataColumn
        Private dcNumCapi3 As System.Data.DataColumn
        Private dcNumCapiN3 As System.Data.DataColumn
        Private dcNumCapi26 As System.Data.DataColumn
        Private dcNumCapiN26 As System.Data.DataColumn
        Private dcNumCapi4 As System.Data.DataColumn
        Private dcNumCapiN4 As System.Data.DataColumn
        Private dcNumCapi27 As System.Data.DataColumn
        Private dcNumCapiN27 As System.Data.DataColumn
        Private dcNumCapi5 As System.Data.DataColumn
        Private dcNumCapiN5 As System.Data.DataColumn
        Private dcNumCapi28 As System.Data.DataColumn
        Private dcNumCapiN28 As System.Data.DataColumn
        Private dcNumCapi6 As System.Data.DataColumn
        Private dcNumCapiN6 As System.Data.DataColumn
        Private dcNumCapi29 As System.Data.DataColumn
        Private dcNumCapiN29 As System.Data.DataColumn
        Private dcNumCapi7 As System.Data.DataColumn
        Private dcNumCapiN7 As System.Data.DataColumn
        Private dcNumCapi30 As System.Data.DataColumn
        Private dcNumCapiN30 As System.Data.DataColumn
        Private dcNumCapi8 As System.Data.DataColumn
        Private dcNumCapiN8 As System.Data.DataColumn
        Private dcNumCapi31 As System.Data.DataColumn
        Private dcNumCapiN31 As System.Data.DataColumn
        Private dcNumCapi9 As System.Data.DataColumn
        Private dcNumCapiN9 As System.Data.DataColumn
        Private dcNumCapi32 As System.Data.DataColumn
        Private dcNumCapiN32 As System.Data.DataColumn
        Private dcNumCapi10 As System.Data.DataColumn
        Private dcNumCapiN10 As System.Data.DataColumn
        Private dcNumCapi33 As System.Data.DataColumn
        Private dcNumCapiN33 As System.Data.DataColumn
        Private dcNumCapi11 As System.Data.DataColumn
        Private dcNumCapiN11 As System.Data.DataColumn
        Private dcNumCapi34 As System.Data.DataColumn
        Private dcNumCapiN34 As System.Data.DataColumn
        Private dcNumCapi12 As System.Data.DataColumn
        Private dcNumCapiN12 As System.Data.DataColumn
        Private dcNumCapi35 As System.Data.DataColumn
        Private dcNumCapiN35 As System.Data.DataColumn
        Private dcNumCapi13 As System.Data.DataColumn
        Private dcNumCapiN13 As System.Data.DataColumn
        Private dcNumCapi36 As System.Data.DataColumn
        Private dcNumCapiN36 As System.Data.DataColumn
        Private dcNumCapi14 As System.Data.DataColumn
        Private dcNumCapiN14 As System.Data.DataColumn
        Private dcNumCapi37 As System.Data.DataColumn
        Private dcNumCapiN37 As System.Data.DataColumn
        Private dcNumCapi15 As System.Data.DataColumn
        Private dcNumCapiN15 As System.Data.DataColumn
        Private dcNumCapi38 As System.Data.DataColumn
        Private dcNumCapiN38 As System.Data.DataColumn
        Private dcNumCapi16 As System.Data.DataColumn
        Private dcNumCapiN16 As System.Data.DataColumn
        Private dcNumCapi39 As System.Data.DataColumn
        Private dcNumCapiN39 As System.Data.DataColumn
        Private dcNumCapi17 As System.Data.DataColumn
        Private dcNumCapiN17 As System.Data.DataColumn
        Private dcNumCapi40 As System.Data.DataColumn
        Private dcNumCapiN40 As System.Data.DataColumn
        Private dcNumCapi18 As System.Data.DataColumn
        Private dcNumCapiN18 As System.Data.DataColumn
        Private dcNumCapi41 As System.Data.DataColumn
        Private dcNumCapiN41 As System.Data.DataColumn
        Private dcNumCapi19 As System.Data.DataColumn
        Private dcNumCapiN19 As System.Data.DataColumn
        Private dcNumCapi42 As System.Data.DataColumn
        Private dcNumCapiN42 As System.Data.DataColumn
        Private dcNumCapi20 As System.Data.DataColumn
        Private dcNumCapiN20 As System.Data.DataColumn
        Private dcNumCapi43 As System.Data.DataColumn
        Private dcNumCapiN43 As System.Data.DataColumn
        Private dcNumCapi21 As System.Data.DataColumn
        Private dcNumCapiN21 As System.Data.DataColumn
        Private dcNumCapi44 As System.Data.DataColumn
        Private dcNumCapiN44 As System.Data.DataColumn
        Private dcNumCapi22 As System.Data.DataColumn
        Private dcNumCapiN22 As System.Data.DataColumn
        Private dcNumCapi45 As System.Data.DataColumn
        Private dcNumCapiN45 As System.Data.DataColumn
        Private dcNumCapi23 As System.Data.DataColumn
        Private dcNumCapiN23 As System.Data.DataColumn
        Private dcNumCapi46 As System.Data.DataColumn
        Private dcNumCapiN46 As System.Data.DataColumn
        Private dcNumCapi24 As System.Data.DataColumn
        Private dcNumCapiN24 As System.Data.DataColumn
        ''' <summary>
        ''' From here on, each field stands alone rather than in a numbered pair.
        ''' </summary>
        Private dcTotParz As System.Data.DataColumn
        Private dcTotB As System.Data.DataColumn
        Private dcCodifNew As System.Data.DataColumn
        Private dcDesAtNew As System.Data.DataColumn
        Private dcD2 As System.Data.DataColumn
        Private dcD3 As System.Data.DataColumn
        Private dcD4 As System.Data.DataColumn
        Private dcD5 As System.Data.DataColumn
        Private dcD6TotPro As System.Data.DataColumn
        Private dcD6TerPro As System.Data.DataColumn
        Private dcD7 As System.Data.DataColumn
        Private dcD8 As System.Data.DataColumn
        Private dcD9 As System.Data.DataColumn
        Private dcD10Agri As System.Data.DataColumn
        Private dcD10Prod As System.Data.DataColumn
        Private dcD10Forn As System.Data.DataColumn
        Private dcD10CommPiante As System.Data.DataColumn
        Private dcD10EnergiaRinnov As System.Data.DataColumn
        Private dcD10EnoOleo As System.Data.DataColumn
        Private dcD10 As System.Data.DataColumn
        Private dcD11 As System.Data.DataColumn
        Private dcD12 As System.Data.DataColumn
        Private dcD14 As System.Data.DataColumn
        Private dcPerdAnno As System.Data.DataColumn
        Private dcPerdPiena As System.Data.DataColumn
        Private dcPerdDiCui As System.Data.DataColumn
        Private dcD15 As System.Data.DataColumn
        Private dcD16Redd As System.Data.DataColumn
        Private dcD16_Trust As System.Data.DataColumn
        Private dcRitAcc As System.Data.DataColumn
        Private dcRitAccRN_Trust As System.Data.DataColumn
        Private dcRedd_Rid As System.Data.DataColumn
        Private dcPerdAnno_Rid As System.Data.DataColumn
        Private dcPerPiena_Ires As System.Data.DataColumn
        Private dcDiCui_Ires As System.Data.DataColumn
        Private dcPerdImp_Rid As System.Data.DataColumn
        Private dcReddTrust_Ires As System.Data.DataColumn
        Private dcRedRid_Ires As System.Data.DataColumn
        ''' <summary>
        ''' Three groups of six fields share the suffixes _1, _2 and _3, and AgevTerrTotReddito
        ''' follows them as a single field.
        ''' </summary>
        Private dcAgevTerrTipo_1 As System.Data.DataColumn
        Private dcAgevTerrStato_1 As System.Data.DataColumn
        Private dcAgevTerrAnnDecor_1 As System.Data.DataColumn
        Private dcAgevTerrAnnRich_1 As System.Data.DataColumn
        Private dcAgevTerrPr_1 As System.Data.DataColumn
        ''' <summary>
        ''' This field and its column start with Aveg, not Agev like the other fields in the group.
        ''' InitVars looks it up under this exact spelling, so the field, the lookup and the schema
        ''' must change together.
        ''' </summary>
        Private dcAvegTerrReddito_1 As System.Data.DataColumn
        Private dcAgevTerrTipo_2 As System.Data.DataColumn
        Private dcAgevTerrStato_2 As System.Data.DataColumn
        Private dcAgevTerrAnnDecor_2 As System.Data.DataColumn
        Private dcAgevTerrAnnRich_2 As System.Data.DataColumn
        Private dcAgevTerrPr_2 As System.Data.DataColumn
        Private dcAvegTerrReddito_2 As System.Data.DataColumn
        Private dcAgevTerrTipo_3 As System.Data.DataColumn
        Private dcAgevTerrStato_3 As System.Data.DataColumn
        Private dcAgevTerrAnnDecor_3 As System.Data.DataColumn
        Private dcAgevTerrAnnRich_3 As System.Data.DataColumn
        Private dcAgevTerrPr_3 As System.Data.DataColumn
        Private dcAvegTerrReddito_3 As System.Data.DataColumn
        Private dcAgevTerrTotReddito As System.Data.DataColumn
        Private dcRicProv_S24 As System.Data.DataColumn
        Private dcRicProvAttIst_S25 As System.Data.DataColumn
        Private dcSpeseCompNeg_S26 As System.Data.DataColumn
        Private dcRisAnteTrasf_S44 As System.Data.DataColumn
        Private dcRisDivCopPerd_S45 As System.Data.DataColumn
        Private dcRisSenzaOrigine_S46 As System.Data.DataColumn
        Private dcRisConOrigine_S47 As System.Data.DataColumn
        ''' <summary>
        ''' The Sys_ fields come last, and InitVars binds them the same way as the others. They stay
        ''' Nothing if the schema lacks them.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass. It passes the table name that the dataset's InitVars
        ''' looks up, then runs the table's own InitClass before assigning the inherited settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_110")
            Call InitClass()
            ' These five assignments set members of DataTableBase. The second constructor repeats
            ' the same values, so a table built during deserialization carries the same settings;
            ' change both places together.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by the deserialization constructor. It reads only TableName from the given table:
        ''' no columns, rows or constraints are copied here, and Merge supplies them afterwards.
        ''' Passing Nothing throws a NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' InitClass is not called on this path. The columns come from the merged schema
            ' instead, so InitVars can only bind fields after that merge.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The column names here must match the schema exactly. Columns(name) returns Nothing for
        ''' an absent name, so a renamed or dropped column leaves bridator field Nothing instead of
        ''' failing here. Call this again whenever the column set changes.
        ''' </summary>
        Friend Sub InitVars()
            ' Called from the dataset's InitVars once the column set is final. Each lookup is
            ' independent, so a missing column leaves only its own field Nothing and the rest
            ' still bind.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcForza = Columns("Forza")
            dcCalc_D = Columns("Calc_D")
            dcD1_Agr = Columns("D1_Agr")
            dcD1_Nor = Columns("D1_Nor")
            dcD2_Agr = Columns("D2_Agr")
            dcD2_Nor = Columns("D2_Nor")
            dcD3_Agr = Columns("D3_Agr")
            dcD3_Nor = Columns("D3_Nor")
            dcD4_Agr = Columns("D4_Agr")
            dcD4_Nor = Columns("D4_Nor")
            dcD5_Agr = Columns("D5_Agr")
            dcD5_Nor = Columns("D5_Nor")
            dcD6_Agr = Columns("D6_Agr")
            dcD6_Nor = Columns("D6_Nor")
            dcTotDNor = Columns("TotDNor")
            ' The NumCapi lookups follow the same interleaved order as the field declarations,
            ' which keeps each lookup next to its field when both lists are edited.
            dcNumCapi1 = Columns("NumCapi1")
            dcNumCapiN1 = Columns("NumCapiN1")
            dcNumCapi2 = Columns("NumCapi2")
            dcNumCapiN2 = Columns("NumCapiN2")
            dcNumCapi25 = Columns("NumCapi25")
            dcNumCapiN25 = Columns("NumCapiN25")
            dcNumCapi3 = Columns("NumCapi3")
            dcNumCapiN3 = Columns("NumCapiN3")
            dcNumCapi26 = Columns("NumCapi26")
            dcNumCapiN26 = Columns("NumCapiN26")
            dcNumCapi4 = Columns("NumCapi4")
            dcNumCapiN4 = Columns("NumCapiN4")
            dcNumCapi27 = Columns("NumCapi27")
            dcNumCapiN27 = Columns("NumCapiN27")
            dcNumCapi5 = Columns("NumCapi5")
            dcNumCapiN5 = Columns("NumCapiN5")
            dcNumCapi28 = Columns("NumCapi28")
            dcNumCapiN28 = Columns("NumCapiN28")
            dcNumCapi6 = Columns("NumCapi6")
            dcNumCapiN6 = Columns("NumCapiN6")
            dcNumCapi29 = Columns("NumCapi29")
            dcNumCapiN29 = Columns("NumCapiN29")
            dcNumCapi7 = Columns("NumCapi7")
            dcNumCapiN7 = Columns("NumCapiN7")
            dcNumCapi30 = Columns("NumCapi30")
            dcNumCapiN30 = Columns("NumCapiN30")
            dcNumCapi8 = Columns("NumCapi8")
            dcNumCapiN8 = Columns("NumCapiN8")
            dcNumCapi31 = Columns("NumCapi31")
            dcNumCapiN31 = Columns("NumCapiN31")
            dcNumCapi9 = Columns("NumCapi9")
            dcNumCapiN9 = Columns("NumCapiN9")
            dcNumCapi32 = Columns("NumCapi32")
            dcNumCapiN32 = Columns("NumCapiN32")
            dcNumCapi10 = Columns("NumCapi10")
            dcNumCapiN10 = Columns("NumCapiN10")
            dcNumCapi33 = Columns("NumCapi33")
            dcNumCapiN33 = Columns("NumCapiN33")
            dcNumCapi11 = Columns("NumCapi11")
            dcNumCapiN11 = Columns("NumCapiN11")
            dcNumCapi34 = Columns("NumCapi34")
            dcNumCapiN34 = Columns("NumCapiN34")
            dcNumCapi12 = Columns("NumCapi12")
            dcNumCapiN12 = Columns("NumCapiN12")
            dcNumCapi35 = Columns("NumCapi35")
            dcNumCapiN35 = Columns("NumCapiN35")
            dcNumCapi13 = Columns("NumCapi13")
            dcNumCapiN13 = Columns("NumCapiN13")
            dcNumCapi36 = Columns("NumCapi36")
            dcNumCapiN36 = Columns("NumCapiN36")
            dcNumCapi14 = Columns("NumCapi14")
            dcNumCapiN14 = Columns("NumCapiN14")
            dcNumCapi37 = Columns("NumCapi37")
            dcNumCapiN37 = Columns("NumCapiN37")
            dcNumCapi15 = Columns("NumCapi15")
            dcNumCapiN15 = Columns("NumCapiN15")
            dcNumCapi38 = Columns("NumCapi38")
            dcNumCapiN38 = Columns("NumCapiN38")
            dcNumCapi16 = Columns("NumCapi16")
            dcNumCapiN16 = Columns("NumCapiN16")
            dcNumCapi39 = Columns("NumCapi39")
            dcNumCapiN39 = Columns("NumCapiN39")
            dcNumCapi17 = Columns("NumCapi17")
            dcNumCapiN17 = Columns("NumCapiN17")
            dcNumCapi40 = Columns("NumCapi40")
            dcNumCapiN40 = Columns("NumCapiN40")
            dcNumCapi18 = Columns("NumCapi18")
            dcNumCapiN18 = Columns("NumCapiN18")
            dcNumCapi41 = Columns("NumCapi41")
            dcNumCapiN41 = Columns("NumCapiN41")
            dcNumCapi19 = Columns("NumCapi19")
            dcNumCapiN19 = Columns("NumCapiN19")
            dcNumCapi42 = Columns("NumCapi42")
            dcNumCapiN42 = Columns("NumCapiN42")
            dcNumCapi20 = Columns("NumCapi20")
            dcNumCapiN20 = Columns("NumCapiN20")
            dcNumCapi43 = Columns("NumCapi43")
            dcNumCapiN43 = Columns("NumCapiN43")
            dcNumCapi21 = Columns("NumCapi21")
            dcNumCapiN21 = Columns("NumCapiN21")
            dcNumCapi44 = Columns("NumCapi44")
            dcNumCapiN44 = Columns("NumCapiN44")
            dcNumCapi22 = Columns("NumCapi22")
            dcNumCapiN22 = Columns("NumCapiN22")
            dcNumCapi45 = Columns("NumCapi45")
            dcNumCapiN45 = Columns("NumCapiN45")
            dcNumCapi23 = Columns("NumCapi23")
            dcNumCapiN23 = Columns("NumCapiN23")
            dcNumCapi46 = Columns("NumCapi46")
            dcNumCapiN46 = Columns("NumCapiN46")
            dcNumCapi24 = Columns("NumCapi24")
            dcNumCapiN24 = Columns("NumCapiN24")
            dcTotParz = Columns("TotParz")
            dcTotB = Columns("TotB")
            dcCodifNew = Columns("CodifNew")
            dcDesAtNew = Columns("DesAtNew")
            dcD2 = Columns("D2")
            dcD3 = Columns("D3")
            dcD4 = Columns("D4")
            dcD5 = Columns("D5")
            dcD6TotPro = Columns("D6TotPro")
            dcD6TerPro = Columns("D6TerPro")
            dcD7 = Columns("D7")
            dcD8 = Columns("D8")
            dcD9 = Columns("D9")
            dcD10Agri = Columns("D10Agri")
            dcD10Prod = Columns("D10Prod")
            dcD10Forn = Columns("D10Forn")
            dcD10CommPiante = Columns("D10CommPiante")
            dcD10EnergiaRinnov = Columns("D10EnergiaRinnov")
            dcD10EnoOleo = Columns("D10EnoOleo")
            dcD10 = Columns("D10")
            dcD11 = Columns("D11")
            dcD12 = Columns("D12")
            dcD14 = Columns("D14")
            dcPerdAnno = Columns("PerdAnno")
            dcPerdPiena = Columns("PerdPiena")
            dcPerdDiCui = Columns("PerdDiCui")
            dcD15 = Columns("D15")
            dcD16Redd = Columns("D16Redd")
            dcD16_Trust = Columns("D16_Trust")
            dcRitAcc = Columns("RitAcc")
            dcRitAccRN_Trust = Columns("RitAccRN_Trust")
            dcRedd_Rid = Columns("Redd_Rid")
            dcPerdAnno_Rid = Columns("PerdAnno_Rid")
            dcPerPiena_Ires = Columns("PerPiena_Ires")
            dcDiCui_Ires = Columns("DiCui_Ires")
            dcPerdImp_Rid = Columns("PerdImp_Rid")
            dcReddTrust_Ires = Columns("ReddTrust_Ires")
            dcRedRid_Ires = Columns("RedRid_Ires")
            dcAgevTerrTipo_1 = Columns("AgevTerrTipo_1")
            dcAgevTerrStato_1 = Columns("AgevTerrStato_1")
            dcAgevTerrAnnDecor_1 = Columns("AgevTerrAnnDecor_1")
            dcAgevTerrAnnRich_1 = Columns("AgevTerrAnnRich_1")
            dcAgevTerrPr_1 = Columns("AgevTerrPr_1")
            ' Looked up with the Aveg spelling used by the field; a schema column spelled Agev
            ' here would leave this field Nothing.
            dcAvegTerrReddito_1 = Columns("AvegTerrReddito_1")
            dcAgevTerrTipo_2 = Columns("AgevTerrTipo_2")
            dcAgevTerrStato_2 = Columns("AgevTerrStato_2")
            dcAgevTerrAnnDecor_2 = Columns("AgevTerrAnnDecor_2")
            dcAgevTerrAnnRich_2 = Columns("AgevTerrAnnRich_2")
            dcAgevTerrPr_2 = Columns("AgevTerrPr_2")
            dcAvegTerrReddito_2 = Columns("AvegTerrReddito_2")
            dcAgevTerrTipo_3 = Columns("AgevTerrTipo_3")
            dcAgevTerrStato_3 = Columns("AgevTerrStato_3")
            dcAgevTerrAnnDecor_3 = Columns("AgevTerrAnnDecor_3")
            dcAgevTerrAnnRich_3 = Columns("AgevTerrAnnRich_3")
            dcAgevTerrPr_3 = Columns("AgevTerrPr_3")
            dcAvegTerrReddito_3 = Columns("AvegTerrReddito_3")
            dcAgevTerrTotReddito = Columns("AgevTerrTotReddito")
            dcRicProv_S24 = Columns("RicProv_S24")
            dcRicProvAttIst_S25 = Columns("RicProvAttIst_S25")
            dcSpeseCompNeg_S26 = Columns("SpeseCompNeg_S26")
            dcRisAnteTrasf_S44 = Columns("RisAnteTrasf_S44")
            dcRisDivCopPerd_S45 = Columns("RisDivCopPerd_S45")
            dcRisSenzaOrigine_S46 = Columns("RisSenzaOrigine_S46")
            dcRisConOrigine_S47 = Columns("RisConOrigine_S47")
            ' The last lookups. Like every other field, these stay Nothing when the schema has no
            ' such column, and no error is raised here.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

    End Class
End Class
