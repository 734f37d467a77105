' Typed DataSet that holds one typed table, _760_168DataTable, named "760_168", whose columns are
' kept as field references in the nested class. A new set gets its structure from the
' parameterless constructor through InitClass. A deserialized set rebuilds its table from the XML
' schema string stored under "XmlSchema", merges that schema in, and re-resolves the table field
' with InitVars before the row data is loaded. Any path that replaces the Tables collection, Clone
' included, must run InitVars afterwards, so the _760_168 property points at the table actually in
' the set. Both table constructors stamp identical database, year and namespace settings.
<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed handle on the single table, reached through the _760_168 property. InitClass sets it
    ''' for new sets, and InitVars sets it after deserialization or cloning. It is Nothing when a
    ''' deserialized schema lacked a "760_168" table.
    ''' </summary>
    Private dt760_168 As _760_168DataTable

    ''' <summary>
    ''' Builds an empty set with its table already added, so the _760_168 property can be used at
    ''' once, with no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set during binary serialization by one of two paths. With a stored schema
    ''' string, the table comes from that schema. Without one, the set is built exactly as the
    ''' parameterless constructor builds it. In both cases GetSerializationData runs last, because
    ''' rows can only be loaded once the tables they belong to exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' GetValue throws if the "XmlSchema" entry is missing entirely. Only a stored null value
        ' leads to the InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not strSchema Is Nothing) Then

            Dim ds As DataSet = New DataSet()

            ' The schema arrives as a string, so it is parsed into a throwaway DataSet first. Only
            ' bridator structure and name are needed from it.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no "760_168" table, no typed table is added here. The Merge below
            ' can still add other schema tables as plain DataTables, and InitVars then leaves
            ' dt760_168 as Nothing.
            If (Not ds.Tables("760_168") Is Nothing) Then
                ' This table constructor takes only the name from the schema table. The columns
                ' come in through the Merge below, whose MissingSchemaAction.Add copies every
                ' column the typed table does not already have.
                Me.Tables.Add(New _760_168DataTable(ds.Tables("760_168")))
            End If
            ' The set's name comes from the schema rather than the "ds760_168" literal in
            ' InitClass, so a set stored under another name comes back under that name.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False. With MissingSchemaAction.Add, tables and columns absent
            ' from this set are added to it. ds holds no rows at this point, so only structure
            ' moves.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge. Only now does the table in Tables carry its
            ' columns, so re-resolving the field and the table's own column references here sees
            ' the final structure.
            InitVars()
        Else
            ' No schema was stored, so the fresh table from InitClass is the one that receives the
            ' rows GetSerializationData loads next.
            InitClass()
        End If
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-points dt760_168 at whatever table named "760_168" the set now holds. It is called after
    ''' deserialization and by Clone. Any other code that swaps the set's tables must call it too,
    ''' or the property keeps returning the old table.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup is by the literal name "760_168". The table constructor passes the same name
        ' to bridator base, so the two must stay identical. If the schema had no such table, the field
        ' becomes Nothing.
        dt760_168 = CType(Me.Tables("760_168"), _760_168DataTable)
        ' The CType above throws InvalidCastException if a table named "760_168" exists but is a
        ' plain DataTable. Only a missing table reaches this test as Nothing, and in that case the
        ' table's InitVars is skipped.
        If Not (dt760_168 Is Nothing) Then
            dt760_168.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the structure of a brand-new set: a fixed name, constraints on, and one newly created
    ''' typed table whose constructor also stamps the database and year settings.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds760_168"
        ' Constraints are on for a freshly built set. A deserialized set takes the value from bridator
        ' schema instead.
        MyBase.EnforceConstraints = True
        ' The field is assigned before the add, so the property and the Tables entry are the same
        ' object. Tables.Add throws DuplicateNameException if "760_168" is already present, so
        ' InitClass must run only once per instance.
        dt760_168 = New _760_168DataTable()
        Me.Tables.Add(dt760_168)
    End Sub

    ''' <summary>
    ''' Returning False stops property serialization from writing the Tables collection item by
    ''' item. The structure travels as a whole in the "XmlSchema" string that the deserializing
    ''' constructor reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations. This set defines no relations of its own, so there is nothing
    ''' to persist separately.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; subclasses and base types
    ''' do not match. For example, GetType(_760_168DataTable) returns the one typed table, while
    ''' GetType(DataTableBase) returns Nothing, because the table's runtime type is the derived
    ''' class. A Nothing objtype also yields Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each tbl As DataTable In Me.Tables
            If System.[Object].Equals(tbl.[GetType](), objtype) Then
                ' The cast throws InvalidCastException when objtype names a DataTable type that
                ' does not derive from DataTableBase, such as the type of a plain table added by
                ' the Merge during deserialization.
                Return CType(tbl, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        ' Reached when no table matches, including when the Tables collection is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Can return Nothing after deserializing a schema that had no "760_168" table.
    ''' </summary>
    Public ReadOnly Property _760_168() As _760_168DataTable
        Get
            Return dt760_168
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure without rows into a new instance of this class. InitVars
    ''' then re-reads the field from the clone's own Tables, so the clone's property returns the
    ''' table the clone holds rather than whatever the field held during construction.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_168 = CType(MyBase.Clone, ds760_168)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_168DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Private DataColumn references, one per column. Neither constructor below assigns them
        ''' directly, so they keep whatever InitClass or InitVars sets.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcCalc_GN As DataColumn
        Private dcForzaDati As DataColumn
        Private dcOpStraord As DataColumn
        Private dcGN1_DaRF73 As DataColumn
        Private dcGN1_DaRF As DataColumn
        Private dcGN1_DaRS As DataColumn
        Private dcGN1_DaRN As DataColumn
        Private dcGN1DivSucc As DataColumn
        Private dcGN1DivSuccCalc As DataColumn
        Private dcGN1Legge112Man As DataColumn
        Private dcGN1Legge112 As DataColumn
        Private dcGN1c1 As DataColumn
        Private dcGN1 As DataColumn
        Private dcGN2_DaRF As DataColumn
        Private dcGN2 As DataColumn
        Private dcGN3DaRF As DataColumn
        Private dcGN3DaRF68c8 As DataColumn
        Private dcGN3AltreImp As DataColumn
        Private dcGN3AltriFondi As DataColumn
        Private dcGN3c1 As DataColumn
        Private dcGN3c2 As DataColumn
        Private dcGN3 As DataColumn
        Private dcGN4DaRF60 As DataColumn
        Private dcGN4DaRF72 As DataColumn
        Private dcGN4_DaRS As DataColumn
        Private dcGN4_DaRSPiena As DataColumn
        Private dcGN4_Flag As DataColumn
        Private dcGN4_DiCui As DataColumn
        Private dcGN4_PerdPiena As DataColumn
        Private dcGN4_Ricevuta As DataColumn
        Private dcGN4 As DataColumn
        Private dcGN5_PerdNoComp As DataColumn
        Private dcGN5_ProvEsenti As DataColumn
        Private dcGN5 As DataColumn
        Private dcGN6DaRF58 As DataColumn
        Private dcGN6NoAssog As DataColumn
        Private dcGN6Prov As DataColumn
        Private dcGN6Redd As DataColumn
        Private dcGN6StartUp As DataColumn
        Private dcGN6ACE As DataColumn
        Private dcGN6TerzoSettore As DataColumn
        Private dcGN6 As DataColumn
        Private dcGN7DaRX1 As DataColumn
        Private dcGN7EccCNM As DataColumn
        Private dcGN7DaRV As DataColumn
        Private dcGN7DaRF As DataColumn
        Private dcGN7 As DataColumn
        Private dcGN8 As DataColumn
        Private dcGN10 As DataColumn
        Private dcGN11 As DataColumn
        Private dcGN11_RQSezI As DataColumn
        Private dcGN11_CreIres As DataColumn
        Private dcGN11_EccIres As DataColumn
        Private dcTotEcc_III As DataColumn
        Private dcNumMod_III As DataColumn
        Private dcGN15VocSociale As DataColumn
        Private dcGN15Erog As DataColumn
        Private dcGN15DaRQ62 As DataColumn
        Private dcGN15DaRQ62c12 As DataColumn
        Private dcGN15DaRQ43c11 As DataColumn
        Private dcGN15DaRQ43c12 As DataColumn
        Private dcGN15DaRS As DataColumn
        Private dcGN15PrecDich As DataColumn
        Private dcGN15AltriOneri As DataColumn
        Private dcGN16TotEne As DataColumn
        Private dcGN16TotSis As DataColumn
        Private dcNumMod_IV As DataColumn
        Private dcGN17_DaRS As DataColumn
        Private dcGN17DaRF As DataColumn
        Private dcGN17AltriCred As DataColumn
        Private dcGN17 As DataColumn
        Private dcGN18DaRF As DataColumn
        Private dcGN18AltriCred As DataColumn
        Private dcGN18_Abruzzo As DataColumn
        Private dcGN18_AlloggiSoc As DataColumn
        Private dcGN18DaRS As DataColumn
        Private dcGN18 As DataColumn
        Private dcGN19DaRS As DataColumn
        Private dcGN19DaRF As DataColumn
        Private dcGN19DaRF68 As DataColumn
        Private dcGN19AltreRit As DataColumn
        Private dcGN19 As DataColumn
        Private dcGN21DaRK17 As DataColumn
        Private dcGN21DaRF As DataColumn
        Private dcGN21DaRK18 As DataColumn
        Private dcGN21DaRS462 As DataColumn
        Private dcGN21DaRF68c9 As DataColumn
        Private dcGN21DaRL4c10 As DataColumn
        Private dcGN21DaRN22c4 As DataColumn
        Private dcGN21Ecc As DataColumn
        Private dcGN21Vers As DataColumn
        Private dcGN21AccComp As DataColumn
        Private dcGN21AccCed As DataColumn
        Private dcGN21_NXSezIX As DataColumn
        Private dcGN21Riduzione As DataColumn
        Private dcGN21RecImpSos As DataColumn
        Private dcGN21CreRecupero As DataColumn
        Private dcGN21IAccDov As DataColumn
        Private dcGN21IAccVer As DataColumn
        Private dcGN21IIAccDov As DataColumn
        Private dcGN21IIAccVer As DataColumn
        Private dcGN21Tot As DataColumn
        Private dcGN22AceRes As DataColumn
        Private dcGN22StartUpRes As DataColumn
        Private dcGN22DiCuiNoAttr As DataColumn
        Private dcGN22Ace As DataColumn
        Private dcGN22StartUp As DataColumn
        Private dcGN22PlusDet As DataColumn
        Private dcTotImpCed_V As DataColumn
        Private dcNumMod_V As DataColumn
        Private dcTotRedEst_VI As DataColumn
        Private dcTotImpEst_VI As DataColumn
        Private dcNumSez_VI As DataColumn
        Private dcNumMod_VI As DataColumn
        Private dcTotNaz_VII As DataColumn
        Private dcTotEst_VII As DataColumn
        Private dcNumSez_VII As DataColumn
        Private dcNumMod_VII As DataColumn
        Private dcGN35c1 As DataColumn
        Private dcGN35c2 As DataColumn
        Private dcGN36c1 As DataColumn
        Private dcGN36c2 As DataColumn
        Private dcGN37c1 As DataColumn
        Private dcGN37c2 As DataColumn
        Private dcS113 As DataColumn
        Private dcS166c1 As DataColumn
        Private dcS166c2 As DataColumn
        Private dcS166c3 As DataColumn
        ''' <summary>
        ''' Most fields ending in _Ires mirror an unsuffixed field with the same stem, such as
        ''' dcGN1_Ires beside dcGN1. Some, like dcGN1Lib_Ires, dcGN22CampioneIta_Ires and
        ''' dcGN22ZES_Ires, have no unsuffixed partner, so a change to one member of a pair does not
        ''' carry over to the other.
        ''' </summary>
        Private dcGN1_DaRF73_Ires As DataColumn
        Private dcGN1_DaRF_Ires As DataColumn
        Private dcGN1_DaRN_Ires As DataColumn
        Private dcGN1DivSucc_Ires As DataColumn
        Private dcGN1DivSuccCalc_Ires As DataColumn
        Private dcGN1Legge112Man_Ires As DataColumn
        Private dcGN1Legge112_Ires As DataColumn
        Private dcGN1Lib_Ires As DataColumn
        Private dcGN1_Ires As DataColumn
        Private dcGN2_DaRF_Ires As DataColumn
        Private dcGN2_Ires As DataColumn
        Private dcGN3c1_Ires As DataColumn
        Private dcGN3c2_Ires As DataColumn
        Private dcGN3_Ires As DataColumn
        Private dcGN4DaRF60_Ires As DataColumn
        Private dcGN4DaRF72_Ires As DataColumn
        Private dcGN4_DaRS_Ires As DataColumn
        Private dcGN4_DaRSPiena_Ires As DataColumn
        Private dcGN4_Flag_Ires As DataColumn
        Private dcGN4_DiCui_Ires As DataColumn
        Private dcGN4_PerdPiena_Ires As DataColumn
        Private dcGN4_Ires As DataColumn
        Private dcGN5_PerdNoComp_Ires As DataColumn
        Private dcGN5_ProvEsenti_Ires As DataColumn
        Private dcGN5_Ires As DataColumn
        Private dcGN6DaRF58_Ires As DataColumn
        Private dcGN6NoAssog_Ires As DataColumn
        Private dcGN6Prov_Ires As DataColumn
        Private dcGN6Redd_Ires As DataColumn
        Private dcGN6StartUp_Ires As DataColumn
        Private dcGN6ACE_Ires As DataColumn
        Private dcGN6TerzoSettore_Ires As DataColumn
        Private dcGN6_Ires As DataColumn
        Private dcGN15DaRS_Ires As DataColumn
        Private dcGN15PrecDich_Ires As DataColumn
        Private dcGN15Erog_Ires As DataColumn
        Private dcGN15DaRQ62_Ires As DataColumn
        Private dcGN15DaRQ62c12_Ires As DataColumn
        Private dcGN15DaRQ43c11_Ires As DataColumn
        Private dcGN15DaRQ43c12_Ires As DataColumn
        Private dcGN15VocSociale_Ires As DataColumn
        Private dcGN22AceRes_Ires As DataColumn
        Private dcGN22StartUpRes_Ires As DataColumn
        Private dcGN22DiCuiNoAttr_Ires As DataColumn
        Private dcGN22Ace_Ires As DataColumn
        Private dcGN22PlusDet_Ires As DataColumn
        Private dcGN22StartUp_Ires As DataColumn
        Private dcGN22CampioneIta_Ires As DataColumn
        Private dcGN22ZES_Ires As DataColumn
        Private dcNumSez_V As DataColumn
        Private dcS173c1 As DataColumn
        Private dcS173c2 As DataColumn
        Private dcS173c3 As DataColumn
        Private dcS113ACE As DataColumn
        Private dcS113CalcEcc As DataColumn
        Private dcS113EcccreIRAP As DataColumn
        Private dcGN17_IresDaCE26 As DataColumn
        Private dcGN17_IresAltri As DataColumn
        Private dcGN17_Totale As DataColumn
        Private dcInterpello As DataColumn
        Private dcRipEccedenza As DataColumn
        Private dcGN4_Ricevuta_Ires As DataColumn
        ''' <summary>
        ''' The _P fields form a group of their own, with no unsuffixed or _Ires partner.
        ''' </summary>
        Private dcReddCompl_P As DataColumn
        Private dcCredImp_P As DataColumn
        Private dcPerdScomp_P As DataColumn
        Private dcACEStartLib_P As DataColumn
        Private dcReddComplNet_P As DataColumn
        Private dcEccPrecDic_P As DataColumn
        Private dcEccCompF24_P As DataColumn
        Private dcEccUtil_P As DataColumn
        Private dcEccCons_P As DataColumn
        Private dcOnDetr_P As DataColumn
        Private dcCredImpNetto_P As DataColumn
        Private dcRit_P As DataColumn
        Private dcAcc_P As DataColumn
        Private dcCreImpCons_P As DataColumn
        Private dcReddEst_P As DataColumn
        Private dcEccImp_P As DataColumn
        ''' <summary>
        ''' Every Tot_S1_Cod field carries a two-character code after Cod. The codes skip values
        ''' (Cod03 is followed by Cod05), and later codes such as CodG5 or Cod2H come after
        ''' unrelated columns further down, so the fields are not sorted by code.
        ''' </summary>
        Private dcTot_S1_Cod01 As DataColumn
        Private dcTot_S1_Cod02 As DataColumn
        Private dcTot_S1_Cod03 As DataColumn
        Private dcTot_S1_Cod05 As DataColumn
        Private dcTot_S1_Cod06 As DataColumn
        Private dcTot_S1_Cod09 As DataColumn
        Private dcTot_S1_CodVS As DataColumn
        Private dcTot_S1_CodTS As DataColumn
        Private dcTot_S1_Cod17 As DataColumn
        Private dcTot_S1_Cod20 As DataColumn
        Private dcTot_S1_Cod24 As DataColumn
        Private dcTot_S1_Cod28 As DataColumn
        Private dcTot_S1_Cod34 As DataColumn
        Private dcTot_S1_Cod38 As DataColumn
        Private dcTot_S1_Cod41 As DataColumn
        Private dcTot_S1_Cod42 As DataColumn
        Private dcTot_S1_Cod43 As DataColumn
        Private dcTot_S1_Cod44 As DataColumn
        Private dcTot_S1_Cod45 As DataColumn
        Private dcTot_S1_Cod48 As DataColumn
        Private dcTot_S1_Cod49 As DataColumn
        Private dcTot_S1_Cod50 As DataColumn
        Private dcTot_S1_Cod51 As DataColumn
        Private dcTot_S1_Cod53 As DataColumn
        Private dcTot_S1_Cod54 As DataColumn
        Private dcTot_S1_Cod55 As DataColumn
        Private dcTot_S1_Cod57 As DataColumn
        Private dcTot_S1_Cod58 As DataColumn
        Private dcTot_S1_Cod59 As DataColumn
        Private dcTot_S1_Cod60 As DataColumn
        Private dcTot_S1_Cod62 As DataColumn
        Private dcTot_S1_Cod63 As DataColumn
        Private dcTot_S1_Cod69 As DataColumn
        Private dcTot_S1_Cod70 As DataColumn
        Private dcTot_S1_Cod71 As DataColumn
        Private dcTot_S1_Cod72 As DataColumn
        Private dcTot_S1_Cod73 As DataColumn
        Private dcTot_S1_Cod74 As DataColumn
        Private dcTot_S1_Cod75 As DataColumn
        Private dcTot_S1_Cod77 As DataColumn
        Private dcTot_S1_Cod78 As DataColumn
        Private dcTot_S1_Cod80 As DataColumn
        Private dcTot_S1_Cod81 As DataColumn
        Private dcTot_S1_Cod85 As DataColumn
        Private dcTot_S1_Cod86 As DataColumn
        Private dcTot_S1_Cod87 As DataColumn
        Private dcTot_S1_Cod88 As DataColumn
        Private dcTot_S1_Cod89 As DataColumn
        Private dcTot_S1_Cod90 As DataColumn
        Private dcTot_S1_Cod93 As DataColumn
        Private dcTot_S1_Cod94 As DataColumn
        Private dcTot_S1_Cod96 As DataColumn
        Private dcTot_S1_CodA1 As DataColumn
        Private dcTot_S1_CodA2 As DataColumn
        Private dcTot_S1_CodA3 As DataColumn
        Private dcTot_S1_CodA4 As DataColumn
        Private dcTot_S1_CodA5 As DataColumn
        Private dcTot_S1_CodA6 As DataColumn
        Private dcTot_S1_CodA7 As DataColumn
        Private dcTot_S1_CodA8 As DataColumn
        Private dcTot_S1_CodA9 As DataColumn
        Private dcTot_S1_CodB1 As DataColumn
        Private dcTot_S1_CodB2 As DataColumn
        Private dcTot_S1_CodB3 As DataColumn
        Private dcTot_S1_CodB4 As DataColumn
        Private dcTot_S1_CodB9 As DataColumn
        Private dcTot_S1_CodC1 As DataColumn
        Private dcTot_S1_CodC2 As DataColumn
        Private dcTot_S1_CodC3 As DataColumn
        Private dcTot_S1_CodC4 As DataColumn
        Private dcTot_S1_CodC5 As DataColumn
        Private dcTot_S1_CodC6 As DataColumn
        Private dcTot_S1_CodC7 As DataColumn
        Private dcTot_S1_CodC8 As DataColumn
        Private dcTot_S1_CodC9 As DataColumn
        Private dcTot_S1_CodD1 As DataColumn
        Private dcTot_S1_CodD2 As DataColumn
        Private dcTot_S1_CodD3 As DataColumn
        Private dcTot_S1_CodD4 As DataColumn
        Private dcTot_S1_CodD5 As DataColumn
        Private dcTot_S1_CodD6 As DataColumn
        Private dcTot_S1_CodD7 As DataColumn
        Private dcTot_S1_CodD8 As DataColumn
        Private dcTot_S1_CodE1 As DataColumn
        Private dcTot_S1_CodE2 As DataColumn
        Private dcTot_S1_CodE3 As DataColumn
        Private dcTot_S1_CodE4 As DataColumn
        Private dcTot_S1_CodE5 As DataColumn
        Private dcTot_S1_CodE6 As DataColumn
        Private dcTot_S1_CodE7 As DataColumn
        Private dcTot_S1_CodE8 As DataColumn
        Private dcTot_S1_CodE9 As DataColumn
        Private dcTot_S1_CodF1 As DataColumn
        Private dcTot_S1_CodF2 As DataColumn
        Private dcTot_S1_CodF3 As DataColumn
        Private dcTot_S1_CodF4 As DataColumn
        Private dcTot_S1_CodF5 As DataColumn
        Private dcTot_S1_CodF6 As DataColumn
        Private dcTot_S1_CodF7 As DataColumn
        Private dcTot_S1_CodF8 As DataColumn
        Private dcTot_S1_CodF9 As DataColumn
        Private dcTot_S1_CodG1 As DataColumn
        Private dcTot_S1_CodG2 As DataColumn
        Private dcTot_S1_CodG3 As DataColumn
        Private dcTot_S1_CodG4 As DataColumn
        Private dcTot_U26_c1_Cod23 As DataColumn
        Private dcTot_U26_c2_Cod23 As DataColumn
        Private dcTot_U36_Int_Cod76 As DataColumn
        Private dcTot_U36_Cap_Cod76 As DataColumn
        Private dcTot_U406_Cod99 As DataColumn
        Private dcGN16TotVeicEle As DataColumn
        Private dcGN17_DaRQ43 As DataColumn
        Private dcGN17_DaRQ62 As DataColumn
        Private dcGN36c3 As DataColumn
        Private dcGN17_DaRQ43_Ires As DataColumn
        Private dcGN17_DaRQ62_Ires As DataColumn
        Private dcS291PerPrec3 As DataColumn
        Private dcS291PerPrec2 As DataColumn
        Private dcS291PerPrec As DataColumn
        Private dcS291Periodo As DataColumn
        Private dcGN16TotElimBarr As DataColumn
        Private dcTot_S1_Cod2H As DataColumn
        Private dcTot_S1_Cod2L As DataColumn
        Private dcTot_S1_Cod3H As DataColumn
        Private dcTot_S1_Cod3L As DataColumn
        Private dcTot_S1_CodG5 As DataColumn
        Private dcTot_S1_CodG6 As DataColumn
        Private dcTot_S1_CodG8 As DataColumn
        Private dcTot_S1_CodH1 As DataColumn
        Private dcTot_S1_CodH3 As DataColumn
        Private dcTot_S1_CodH4 As DataColumn
        Private dcTot_S1_CodH5 As DataColumn
        Private dcTot_S1_CodH8 As DataColumn
        Private dcTot_S1_CodH9 As DataColumn
        Private dcTot_S1_CodI1 As DataColumn
        Private dcTot_S1_CodI2 As DataColumn
        Private dcTot_S1_CodI4 As DataColumn
        Private dcTot_S1_CodI5 As DataColumn
        Private dcTot_S1_CodI7 As DataColumn
        Private dcTot_S1_CodI8 As DataColumn
        Private dcTot_S1_CodI9 As DataColumn
        Private dcTot_S1_CodL1 As DataColumn
        Private dcTot_S1_CodL2 As DataColumn
        Private dcTot_S1_CodL3 As DataColumn
        Private dcTot_S1_CodL4 As DataColumn
        Private dcTot_S1_CodL5 As DataColumn
        Private dcTot_S1_CodL6 As DataColumn
        Private dcTot_S1_CodL7 As DataColumn
        Private dcTot_S1_CodL8 As DataColumn
        Private dcTot_S1_CodL9 As DataColumn
        Private dcTot_S1_CodM1 As DataColumn
        Private dcTot_S1_CodM2 As DataColumn
        Private dcTot_S1_CodM3 As DataColumn
        Private dcTot_S1_CodM4 As DataColumn
        Private dcTot_S1_CodM5 As DataColumn
        Private dcTot_S1_CodM8 As DataColumn
        Private dcTot_S1_CodM9 As DataColumn
        Private dcTot_S1_CodN1 As DataColumn
        Private dcTot_S1_CodN2 As DataColumn
        Private dcTot_S1_CodN3 As DataColumn
        Private dcTot_S1_CodN4 As DataColumn
        Private dcTot_S1_CodN5 As DataColumn
        Private dcTot_S1_CodN6 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Called by the set's InitClass. It builds the table under the fixed name "760_168" that
        ''' ds760_168.InitVars looks up, then stamps the per-table settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_168")
            ' Only this constructor calls InitClass. The other constructor relies on the set's
            ' Merge for its columns.
            InitClass()
            ' The database name and YearForDbUnico both carry the return year and map this section
            ' to bridator table for that year. Moving to another year means changing both together, in
            ' both constructors.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            ' Schema, OrdineAggiornamento and ProgramNs get the same values in both constructors,
            ' so a table built either way ends up with identical settings.
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Called by the deserializing constructor of the set. It copies only the name of the
        ''' incoming table and does not call InitClass, so the table has no columns until the Merge
        ''' in that constructor adds them. Passing Nothing throws NullReferenceException at
        ''' table.TableName.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' These match the parameterless constructor, so a deserialized table carries the same
            ' database and year values as a freshly built one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
