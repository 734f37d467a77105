' Defines a strongly typed DataSet that holds one table, named "760_044", whose many columns are
' reached through private DataColumn fields on the nested table class. There are three ways to
' build an instance. The parameterless constructor builds the table through InitClass. The
' serialization constructor rebuilds it from a stored XML schema, merges that schema, rebinds
' through InitVars and then loads the row data. Clone copies the base DataSet and then rebinds
' through InitVars. The shared rule across all three is that dt760_044 must match whatever
' Tables("760_044") currently holds. Option Strict Off is what lets the Object returned by
' info.GetValue be assigned straight to a String in the serialization constructor.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.ComponentModel

''' <summary>
'''    Represents a strongly typed in-memory cache of data.
''' </summary>
<System.Serializable(), _
    DebuggerStepThrough()> _
Public Partial Class ds760_044
    Inherits DataSetBase

#Region "Tabelle"
  <DebuggerStepThrough()> _
  Public Partial Class _760_044DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each field caches one column of this table, which gives fast typed access without looking
    ''' the column up by name. The fields are only valid while the columns they point to are still
    ''' in the table. Whenever a merge or clone replaces or supplies those columns, the table's
    ''' InitVars must run again so the fields point at the live columns.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcProvenienza As DataColumn
    Private dcForzaQuadro As DataColumn
    Private dcQuadroChiuso As DataColumn
    Private dcCalc_G As DataColumn
    Private dcG1Codif As DataColumn
    Private dcG1DesAt As DataColumn
    Private dcCausaEsclStudi As DataColumn
    Private dcIndAt As DataColumn
    Private dcCodCom As DataColumn
    Private dcComAt As DataColumn
    Private dcCapAt As DataColumn
    Private dcProAt As DataColumn
    Private dcMaggIVATot As DataColumn
    Private dcMaggIVAPar As DataColumn
    Private dcRicaviAggio As DataColumn
    Private dcRicArt85_FlagDed As DataColumn
    Private dcRicArt85_c1 As DataColumn
    Private dcRicArt85_DedForf As DataColumn
    Private dcRicAttSin_Forf As DataColumn
    Private dcRicAltreAtt_Forf As DataColumn
    Private dcRicFontiRinno_Forf As DataColumn
    Private dcRicEno_Oleo As DataColumn
    Private dcRicArt85_c2 As DataColumn
    Private dcAltriRicavi As DataColumn
    Private dcPlusvCessPartecip As DataColumn
    Private dcAltriRicArt85c1 As DataColumn
    Private dcRicArt145_FlagDed As DataColumn
    Private dcRicArt145 As DataColumn
    Private dcRicAltro As DataColumn
    Private dcAdegParStudi As DataColumn
    Private dcRicNoAnnotati As DataColumn
    Private dcPlusvAut_daAltA_c1 As DataColumn
    Private dcPlusvAut_daAltA_c2 As DataColumn
    Private dcPlusvNoRateizz_c1 As DataColumn
    Private dcPlusvRamoAz_c1 As DataColumn
    Private dcPlusvNoRateizz_c2 As DataColumn
    Private dcPlusvAut_c1 As DataColumn
    Private dcPlusvAut_c2 As DataColumn
    Private dcContrAut_daAltA As DataColumn
    Private dcContrNoRateizz As DataColumn
    Private dcContrAut As DataColumn
    Private dcTerreni As DataColumn
    Private dcFabbricati As DataColumn
    Private dcVarAumCod01 As DataColumn
    Private dcVarAumVal01 As DataColumn
    Private dcVarAumCod02 As DataColumn
    Private dcVarAumVal02 As DataColumn
    Private dcVarAumCod03 As DataColumn
    Private dcAlloggiSociali As DataColumn
    Private dcVarAumCod04 As DataColumn
    Private dcVarAumVal04 As DataColumn
    Private dcVarAumCod06 As DataColumn
    Private dcVarAumVal06 As DataColumn
    Private dcVarAumCod08 As DataColumn
    Private dcUtiliSoggEstero As DataColumn
    Private dcVarAumCod09 As DataColumn
    Private dcRedditoDaTrust As DataColumn
    Private dcVarAumCod10 As DataColumn
    Private dcRecRetiImprese As DataColumn
    Private dcVarAumCod11 As DataColumn
    Private dcPlusvResidenzaEstero As DataColumn
    Private dcVarAumCod12 As DataColumn
    Private dcVarAumVal12 As DataColumn
    Private dcVarAumCod13 As DataColumn
    Private dcVarAumVal13 As DataColumn
    Private dcVarAumCod15 As DataColumn
    Private dcVarAumVal15 As DataColumn
    Private dcVarAumCod16 As DataColumn
    Private dcVarAumVal16 As DataColumn
    Private dcVarAumCod20 As DataColumn
    Private dcVarAumVal20 As DataColumn
    Private dcVarAumCod21 As DataColumn
    Private dcVarAumVal21 As DataColumn
    Private dcVarAumCod22 As DataColumn
    Private dcVarAumVal22 As DataColumn
    Private dcVarAumCod23 As DataColumn
    Private dcVarAumVal23 As DataColumn
    Private dcVarAumCod25 As DataColumn
    Private dcVarAumVal25 As DataColumn
    Private dcVarAumCod26 As DataColumn
    Private dcVarAumVal26 As DataColumn
    Private dcVarAumCod99 As DataColumn
    Private dcAltriCompPosDivSucc As DataColumn
    Private dcTotAltriCompPos As DataColumn
    Private dcTotCompPos As DataColumn
    Private dcEsistInizialiArt92 As DataColumn
    Private dcEsistInizialiArt93 As DataColumn
    Private dcEsistInizialiArt94 As DataColumn
    Private dcTotEsistIniziali As DataColumn
    Private dcCostiMatPrime As DataColumn
    Private dcCostiAggFisso As DataColumn
    Private dcCostiAggDistr As DataColumn
    Private dcCostiDistr As DataColumn
    Private dcCompAmmArt95c5 As DataColumn
    Private dcCompNoSoci As DataColumn
    Private dcCompProf As DataColumn
    Private dcCompCoCoCo As DataColumn
    Private dcAltreSpeseLavDip As DataColumn
    Private dcNumGGIta As DataColumn
    Private dcNumGGEst As DataColumn
    Private dcSpeTrasCorr As DataColumn
    Private dcFlagDedArt95c4 As DataColumn
    Private dcDedComplessiva As DataColumn
    Private dcG15SpeLavDip As DataColumn
    Private dcG15DiCuiProf As DataColumn
    Private dcG15CoCoCo As DataColumn
    Private dcTotSpeseLavDip As DataColumn
    Private dcUtiliAssociati As DataColumn
    Private dcQuoteAmmortamento As DataColumn
    Private dcAmmBeniMobili As DataColumn
    Private dcBeniNoSupEuro516 As DataColumn
    Private dcCanoniLocFinanziaria As DataColumn
    Private dcDedForfRicaviG2 As DataColumn
    Private dcDedForfRicaviG4 As DataColumn
    Private dcTotDedForfRicavi As DataColumn
    Private dcCostiGodiTerzi As DataColumn
    Private dcCanoniImmobili As DataColumn
    Private dcBeniLocNoFin As DataColumn
    Private dcMinusvOrd As DataColumn
    Private dcMinusvCessPart As DataColumn
    Private dcSpesePiuEs As DataColumn
    Private dcAltreSpPiuEsDed As DataColumn
    Private dcSpeRappDed100 As DataColumn
    Private dcSpeDedParziale As DataColumn
    Private dcSpeDedParziale75 As DataColumn
    Private dcRicGestCaratt As DataColumn
    Private dcRapprLimDed As DataColumn
    Private dcSpeseNewCostDed As DataColumn
    Private dcSpeAlb As DataColumn
    Private dcSpeAlbDed As DataColumn
    Private dcSpBeniUsoProm As DataColumn
    Private dcAltreSpDedRicavi As DataColumn
    Private dcSpManutComp As DataColumn
    Private dcSpManutDedEs As DataColumn
    Private dcNumGGComAut As DataColumn
    Private dcFlagDedArt66c5 As DataColumn
    Private dcDedForfAut As DataColumn
    Private dcNumGGItaAut As DataColumn
    Private dcFlagDedRegione As DataColumn
    Private dcDedAutoRegione As DataColumn
    Private dcNumAutoMoto As DataColumn
    Private dcDedAutoMoto As DataColumn
    Private dcFlagUlterioreDed As DataColumn
    Private dcUlterioreDed As DataColumn
    Private dcAltriCompNegDivSucc As DataColumn
    Private dcSpPubblicita As DataColumn
    Private dcDeduzioneCarburanti As DataColumn
    Private dcVarDimCod02 As DataColumn
    Private dcVarDimVal02 As DataColumn
    Private dcVarDimCod03 As DataColumn
    Private dcVarDimVal03 As DataColumn
    Private dcVarDimCod04 As DataColumn
    Private dcVarDimVal04 As DataColumn
    Private dcVarDimCod05 As DataColumn
    Private dcVarDimVal05 As DataColumn
    Private dcVarDimCod06 As DataColumn
    Private dcVarDimVal06 As DataColumn
    Private dcVarDimCod07 As DataColumn
    Private dcVarDimVal07 As DataColumn
    Private dcVarDimCod08 As DataColumn
    Private dcTotSpeRapp As DataColumn
    Private dcVarDimCod09 As DataColumn
    Private dcVarDimVal09 As DataColumn
    Private dcVarDimCod10 As DataColumn
    Private dcVarDimVal10 As DataColumn
    Private dcVarDimCod11 As DataColumn
    Private dcVarDimVal11 As DataColumn
    Private dcVarDimCod12 As DataColumn
    Private dcVarDimVal12 As DataColumn
    Private dcVarDimCod13 As DataColumn
    Private dcVarDimVal13 As DataColumn
    Private dcVarDimCod14 As DataColumn
    Private dcFlagIrapVirtuale10 As DataColumn
    Private dcIrapVirtuale10 As DataColumn
    Private dcVarDimCod15 As DataColumn
    Private dcFlagIrapPersDip As DataColumn
    Private dcIrapDipendente As DataColumn
    Private dcVarDimCod16 As DataColumn
    Private dcVarDimVal16 As DataColumn
    Private dcVarDimCod17 As DataColumn
    Private dcVarDimVal17 As DataColumn
    Private dcVarDimCod19 As DataColumn
    Private dcVarDimVal19 As DataColumn
    Private dcVarDimCod20 As DataColumn
    Private dcVarDimVal20 As DataColumn
    Private dcVarDimCod22 As DataColumn
    Private dcVarDimVal22 As DataColumn
    Private dcVarDimCod23 As DataColumn
    Private dcImuDed As DataColumn
    Private dcVarDimCod26 As DataColumn
    Private dcVarDimVal26 As DataColumn
    Private dcVarDimCod27 As DataColumn
    Private dcVarDimVal27 As DataColumn
    Private dcVarDimCod28 As DataColumn
    Private dcVarDimVal28 As DataColumn
    Private dcVarDimCod29 As DataColumn
    Private dcVarDimVal29 As DataColumn
    Private dcVarDimCod34 As DataColumn
    Private dcVarDimVal34 As DataColumn
    Private dcVarDimCod35 As DataColumn
    Private dcVarDimVal35 As DataColumn
    Private dcVarDimCod36 As DataColumn
    Private dcVarDimVal36 As DataColumn
    Private dcVarDimCod37 As DataColumn
    Private dcVarDimVal37 As DataColumn
    Private dcVarDimCod38 As DataColumn
    Private dcVarDimVal38 As DataColumn
    Private dcVarDimCod40 As DataColumn
    Private dcVarDimVal40 As DataColumn
    Private dcVarDimCod41 As DataColumn
    Private dcVarDimVal41 As DataColumn
    Private dcVarDimCod42 As DataColumn
    Private dcVarDimVal42 As DataColumn
    Private dcVarDimCod43 As DataColumn
    Private dcVarDimVal43 As DataColumn
    Private dcVarDimCod44 As DataColumn
    Private dcVarDimVal44 As DataColumn
    Private dcVarDimCod45 As DataColumn
    Private dcVarDimVal45 As DataColumn
    Private dcVarDimCod46 As DataColumn
    Private dcVarDimVal46 As DataColumn
    Private dcVarDimCod47 As DataColumn
    Private dcVarDimVal47 As DataColumn
    Private dcVarDimCod48 As DataColumn
    Private dcVarDimVal48 As DataColumn
    Private dcVarDimCod49 As DataColumn
    Private dcVarDimVal49 As DataColumn
    Private dcVarDimCod50 As DataColumn
    Private dcVarDimVal50 As DataColumn
    Private dcVarDimCod99 As DataColumn
    Private dcVarDimVal99 As DataColumn
    Private dcTotAltriCompNeg As DataColumn
    Private dcBonusCap As DataColumn
    Private dcPatentBox_c2 As DataColumn
    Private dcDocumentazione_c3 As DataColumn
    Private dcEsenteImpSocC3 As DataColumn
    Private dcEsenteImpSocC4 As DataColumn
    Private dcReddDetTOT As DataColumn
    Private dcTotCompNeg As DataColumn
    Private dcDifferenza As DataColumn
    Private dcReddPart_c3 As DataColumn
    Private dcReddPart_TOT As DataColumn
    Private dcPerdPart_TOT As DataColumn
    Private dcPerditeNoComp As DataColumn
    Private dcReddLordo_c2 As DataColumn
    Private dcPerdNoCompIll As DataColumn
    Private dcPerdNoCompPN As DataColumn
    Private dcPerditeNoCompPNIll As DataColumn
    Private dcErogLib_c1 As DataColumn
    Private dcErogLib_c2 As DataColumn
    Private dcProvEse_c1 As DataColumn
    Private dcProvEse_c2 As DataColumn
    Private dcFlagPerdPiena As DataColumn
    Private dcReddPerd_EncSpPf As DataColumn
    Private dcPerdPN As DataColumn
    Private dcPerditeAnno As DataColumn
    Private dcPerditeComp_c1 As DataColumn
    Private dcPerditeComp_c2 As DataColumn
    Private dcPerditeComp_c3 As DataColumn
    Private dcReddito_ENC_PF As DataColumn
    Private dcRitPrec As DataColumn
    Private dcRitProv As DataColumn
    Private dcRitAtt As DataColumn
    Private dcRitBonifici As DataColumn
    Private dcTotRitenute As DataColumn
    Private dcReddTrustPN As DataColumn
    Private dcTotRitenutePN As DataColumn
    Private dcAV_CreFondC1 As DataColumn
    Private dcAV_CreFondTrust As DataColumn
    Private dcAV_CreEsteroC1 As DataColumn
    Private dcAV_CreEsteroTrust As DataColumn
    Private dcAV_RitC1 As DataColumn
    Private dcAV_RitTrust As DataColumn
    Private dcAV_EccTrasC1 As DataColumn
    Private dcAV_CreAltriC1 As DataColumn
    Private dcAV_CreAltriTrust As DataColumn
    Private dcAV_AccTrasC1 As DataColumn
    Private dcAV_AccTrasTrust As DataColumn
    Private dcAV_ImpEstereC1 As DataColumn
    Private dcAV_ImpEstereTrust As DataColumn
    Private dcAV_ImpSostC1 As DataColumn
    Private dcAV_ImpSostTrust As DataColumn
    Private dcInsusRimanenze As DataColumn
    Private dcRimFinaliArt92 As DataColumn
    Private dcRimFinaliArt93 As DataColumn
    Private dcRimFinaliArt94 As DataColumn
    Private dcRimFinAggi As DataColumn
    Private dcDifferenzaIres As DataColumn
    Private dcDedCarbIres As DataColumn
    Private dcDifferenzaRid_Ires As DataColumn
    Private dcReddPart_c3_Ires As DataColumn
    Private dcReddPart_TOT_Ires As DataColumn
    Private dcPerdPart_TOT_Ires As DataColumn
    Private dcPerditeNoComp_Ires As DataColumn
    Private dcReddLordo_c2_Ires As DataColumn
    Private dcPerdNoCompIll_Ires As DataColumn
    Private dcPerdNoCompPN_Ires As DataColumn
    Private dcPerdNoCompPNIll_Ires As DataColumn
    Private dcErogLib_c2_Ires As DataColumn
    Private dcProvEse_c2_Ires As DataColumn
    Private dcPerdPN_Ires As DataColumn
    Private dcRedPerd_EncSpPf_Ires As DataColumn
    Private dcPerditeAnno_Ires As DataColumn
    Private dcPerditeComp_c1_Ires As DataColumn
    Private dcPerditeComp_c2_Ires As DataColumn
    Private dcPerditeComp_c3_Ires As DataColumn
    Private dcReddTrustPN_Ires As DataColumn
    Private dcReddito_ENC_PF_Ires As DataColumn
    Private dcPlusvRat_c1 As DataColumn
    Private dcPlusvRat_c2 As DataColumn
    Private dcQuotaPlusv_c1 As DataColumn
    Private dcQuotaPlusv_c2 As DataColumn
    Private dcContrRat_c1 As DataColumn
    Private dcQuotaContr_c2 As DataColumn
    Private dcAgevTerrTipo_1 As DataColumn
    Private dcAgevTerrStato_1 As DataColumn
    Private dcAgevTerrAnnDecor_1 As DataColumn
    Private dcAgevTerrAnnRich_1 As DataColumn
    Private dcAgevTerrPr_1 As DataColumn
    Private dcAvegTerrReddito_1 As DataColumn
    Private dcAgevTerrTipo_2 As DataColumn
    Private dcAgevTerrStato_2 As DataColumn
    Private dcAgevTerrAnnDecor_2 As DataColumn
    Private dcAgevTerrAnnRich_2 As DataColumn
    Private dcAgevTerrPr_2 As DataColumn
    Private dcAvegTerrReddito_2 As DataColumn
    Private dcAgevTerrTipo_3 As DataColumn
    Private dcAgevTerrStato_3 As DataColumn
    Private dcAgevTerrAnnDecor_3 As DataColumn
    Private dcAgevTerrAnnRich_3 As DataColumn
    Private dcAgevTerrPr_3 As DataColumn
    Private dcAvegTerrReddito_3 As DataColumn
    Private dcAgevTerrTotReddito As DataColumn
    Private dcRicProv_S24 As DataColumn
    Private dcRicProvAttIst_S25 As DataColumn
    Private dcSpeseCompNeg_S26 As DataColumn
    Private dcRisAnteTrasf_S44 As DataColumn
    Private dcRisDivCopPerd_S45 As DataColumn
    Private dcRisSenzaOrigine_S46 As DataColumn
    Private dcRisConOrigine_S47 As DataColumn
    Private dcNumModUtiliEst As DataColumn
    Private dcTotUtiliDistribuiti As DataColumn
    Private dcTotCredRedditi As DataColumn
    Private dcTotCredReddPN As DataColumn
    Private dcTotCredUtiliDist As DataColumn
    Private dcTotCredUtiliPN As DataColumn
    Private dcNumModAccCeduto As DataColumn
    Private dcTotAccontoCeduto As DataColumn
    Private dcSpNewCostEsPrec As DataColumn
    Private dcSpNewCostEsCorr As DataColumn
    Private dcSpNewCostImpDed As DataColumn
    Private dcSpNewCostResiduo As DataColumn
    Private dcErogLib_c2_Flag As DataColumn
    Private dcUtPerdLeaseBack As DataColumn
    Private dcAltriCompPos As DataColumn
    Private dcIncrLavInterni As DataColumn
    Private dcPlusvPartImp As DataColumn
    Private dcCompNoAffNoAmm As DataColumn
    Private dcAltreSpLavDip As DataColumn
    Private dcCompNoAff As DataColumn
    Private dcFondiPrev As DataColumn
    Private dcAmmCostiPlur As DataColumn
    Private dcSpPromozionali As DataColumn
    Private dcAltriCompNeg As DataColumn
    Private dcOneriDivGest As DataColumn
    Private dcPerdCreditiDed As DataColumn
    Private dcRivGiornaliCanc As DataColumn
    Private dcUtiPerdCambiDed As DataColumn
    Private dcAccOneriDiv As DataColumn
    Private dcCostiGodBeniTerzi As DataColumn
    Private dcContributiSoloLav As DataColumn
    Private dcAltriCostiServ As DataColumn
    Private dcSpAcqServizi As DataColumn
    Private dcManFabImmob As DataColumn
    Private dcContrAmmSoci As DataColumn
    Private dcImposteTasse As DataColumn
    Private dcCompNegTrasf As DataColumn
    Private dcMinConvProd As DataColumn
    Private dcRicVendPrest As DataColumn
    Private dcAltriRicProv As DataColumn
    Private dcProvPart As DataColumn
    Private dcAltriProvFin As DataColumn
    Private dcTotDettRicProv As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds a complete table for a brand-new dataset. The name "760_044" passed to the base is
    ''' the key the dataset later uses in Tables("760_044") lookups. Renaming it would break
    ''' InitVars and the serialization constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_044")
      InitClass()

      ' Both constructors assign the same five values, so a change here must be repeated in the
      ' copy constructor below. Otherwise a table rebuilt during deserialization would carry
      ' different settings from one created fresh.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Takes only the name of the given table. It copies no columns and, unlike the constructor
    ''' above, never calls InitClass, so the table starts empty. The dataset's serialization
    ''' constructor fills in its columns afterwards by merging the schema, then rebinds the column
    ''' fields through InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

  End Class
#End Region

#Region "Tabella 760_044"
  ''' <summary>
  ''' The only table reference the dataset keeps, returned by the _760_044 property. It is Nothing
  ''' when a deserialized schema did not contain the table.
  ''' </summary>
  Private dt760_044 As _760_044DataTable
#End Region

#Region " Construction "
  ' Constructor
  Public Sub New()
    ' A fresh instance gets its table, its name and EnforceConstraints = True from InitClass. No
    ' schema is read on this path.
    InitClass()
  End Sub

  ''' <summary>
  ''' Runs when a serialized instance is restored. The stored schema is applied first so that the
  ''' row data loaded at the end has typed columns to land in.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, _
                    ByVal context As StreamingContext)

    ' GetValue throws if no "XmlSchema" entry was stored at all. So the Nothing test below only
    ' covers an entry whose stored value is null.
    Dim strSchema As String = info.GetValue( _
        "XmlSchema", GetType(System.String))

    ' With a schema, the dataset is shaped from it. Without one, InitClass builds the default
    ' single table exactly as a fresh instance would.
    If Not (strSchema Is Nothing) Then
      ' A scratch DataSet receives the schema, so bridator tables can be inspected before anything is
      ' added to this instance.
      Dim ds As DataSet = New DataSet()
      Dim schemaReader As New XmlTextReader( _
          New System.IO.StringReader(strSchema))
      ' Clearing the resolver stops the reader from resolving external references while parsing
      ' the schema string. The schema text itself is the only input read.
      schemaReader.XmlResolver = Nothing
      ds.ReadXmlSchema(schemaReader)

      ' The typed table is added only when the schema contains "760_044". If it is missing, the
      ' instance ends up with no typed table, and dt760_044 stays Nothing after InitVars.
      If Not (ds.Tables("760_044") Is Nothing) Then
        ' The new typed table takes just the name from the scratch table and is still empty here.
        ' Adding it before the merge means the merge fills this typed instance instead of adding a
        ' plain DataTable under the same name.
        Tables.Add(New _760_044DataTable(ds.Tables("760_044")))
      End If

      ' Copying the name and constraint setting from the stored schema makes the restored instance
      ' match the one that was serialized, rather than the defaults InitClass would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, the merge copies the schema's columns into the empty typed
      ' table. Any other tables in the schema arrive as plain DataTables. The False argument means
      ' no existing changes need preserving, which fits because the dataset holds no rows yet.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must come after the merge. Before it, the typed table has no columns, so rebinding earlier
      ' would leave the column fields pointing at nothing.
      InitVars()
    Else
      InitClass()
    End If
    ' Runs on both branches and loads the serialized row data into the tables just shaped by the
    ' schema or by InitClass.
    Me.GetSerializationData(info, context)

  End Sub
#End Region

#Region "Init & Class"
  ''' <summary>
  ''' Rebinds the dataset field to the table currently registered under "760_044", then lets that
  ''' table rebind its own column fields. If a table of that name exists but is not a
  ''' _760_044DataTable, the CType throws InvalidCastException. If no such table exists, the field
  ''' becomes Nothing and the nested call is skipped.
  ''' </summary>
  Friend Overloads Sub InitVars()

    Me.dt760_044 = CType(Me.Tables("760_044"), _760_044DataTable)

    If dt760_044 IsNot Nothing Then
      Me.dt760_044.InitVars()
    End If

  End Sub

  ''' <summary>
  ''' Shared by the parameterless constructor and the no-schema deserialization path. It leaves the
  ''' dataset with exactly one typed table and constraints enforced.
  ''' </summary>
  Private Overloads Sub InitClass()
    Me.DataSetName = "ds760_044"
    Me.EnforceConstraints = True

    'Table code
    dt760_044 = New _760_044DataTable()
    ' Registering the table in Tables under its name "760_044" is what later lets InitVars, Clone
    ' and GetTabellaByType find it.
    Tables.Add(dt760_044)

  End Sub

  ''' <summary>
  ''' Returning False here and in ShouldSerializeRelations keeps designer serialization from writing
  ''' the Tables and Relations collections. The constructors rebuild both collections themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function 'ShouldSerializeTables

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function 'ShouldSerializeRelations

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
  ''' matches. Subtypes and base types do not count. For example, GetType(_760_044DataTable) returns
  ''' the typed table, but GetType(DataTableBase) returns Nothing. A table that matches but does not
  ''' derive from DataTableBase would make the cast throw.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

    Dim dt As DataTable
    For Each dt In Me.Tables
      ' Object.Equals compares the two Type objects, which makes this an exact type match. It is
      ' not an IsAssignableFrom-style test.
      If System.[Object].Equals(dt.GetType(), objtype) Then
        Return CType(dt, DataTableBase)
      End If
    Next
    Return Nothing

  End Function 'GetTabellaByType
#End Region

#Region "Proprietà Tabelle"
  ''' <summary>
  ''' Returns the cached field rather than looking the table up. It is only current after InitClass
  ''' or InitVars has run, and it can be Nothing after a deserialization whose schema lacked the
  ''' table.
  ''' </summary>
  Public ReadOnly Property _760_044() As _760_044DataTable
    Get
      Return Me.dt760_044
    End Get
  End Property

#End Region

#Region " Shared Clone Method "
  ''' <summary>
  ''' The cast assumes the base Clone produced an instance of this same class. InitVars then points
  ''' the copy's dt760_044 and column fields at the copy's own table, so the clone does not share
  ''' references with the original.
  ''' </summary>
  Public Overrides Function Clone() As DataSet

    Dim cln As ds760_044 = CType(MyBase.Clone, ds760_044)
    cln.InitVars()
    Return cln

  End Function 'Clone

#End Region

End Class
