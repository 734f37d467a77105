' A typed DataSet that holds one table named "760_004", whose rows use the nested
' _760_004DataTable class. The parameterless constructor builds the default shape through
' InitClass. The deserializing constructor rebuilds the shape from an "XmlSchema" string, merges
' it in, then reloads row data. Because the data set caches its table in the field dt760_004, any
' path that replaces the Tables collection (deserialization, Clone) must call InitVars afterwards,
' or the _760_004 property returns a stale or empty reference. Both constructors of the nested
' table stamp the same database metadata, so a table rebuilt from serialized data matches one
' created fresh.
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Partial Class ds760_004
  Inherits DataSetBase
  ''' <summary>
  ''' Cached reference to the table named "760_004", set by InitClass or refreshed by InitVars. It
  ''' is Nothing when a deserialized schema had no table of that name, and the _760_004 property
  ''' hands out exactly this value.
  ''' </summary>
  Private dt760_004 As _760_004DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserializing constructor: the shape comes from the serialized schema when one is present, and
  ''' the row data is read last by GetSerializationData.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists, so the fallback branch
    ' below only runs when the entry is present but holds Nothing.
    Dim strSchema As String = CStr(info.GetValue _
      ("XmlSchema", GetType(String)))
    If Not (strSchema Is Nothing) Then
      Dim ds As New System.Data.DataSet()
      ' The schema is read into a scratch DataSet, so at this point only tables and columns exist
      ' and no rows are loaded.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The table is optional in the schema. If it is absent, nothing is added here and InitVars
      ' later leaves dt760_004 as Nothing instead of failing.
      If Not (ds.Tables("760_004") Is Nothing) Then
        ' The typed table is added before Merge. Merge matches tables by name, so the schema's
        ' columns go into this _760_004DataTable instead of into a new plain DataTable that the
        ' typed cast in InitVars would reject.
        Tables.Add(New _760_004DataTable(ds.Tables("760_004")))
      End If

      ' Name and constraint setting are taken from the serialized schema, so they survive the
      ' round trip even when they differ from the defaults that InitClass would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add adds every column the typed table lacks. The scratch set has no
      ' rows, so this Merge brings in structure only, and False means it keeps no existing
      ' changes.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' The Tables collection was rebuilt above, so the cached table field must be reloaded before
      ' the data set is used.
      InitVars()
    Else
      ' With no schema, the default shape is built exactly as the parameterless constructor builds
      ' it.
      InitClass()
    End If
    ' Runs after the shape is in place, so the serialized rows are loaded into the tables built
    ' above and not into a default layout.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Reloads the cached field from the Tables collection by name. A missing table gives Nothing. A
  ''' table with that name that is not a _760_004DataTable makes the CType throw. This must follow
  ''' any operation that swaps tables, such as Merge or Clone.
  ''' </summary>
  Friend Sub InitVars()
    dt760_004 = CType(Tables("760_004"), _760_004DataTable)
    If (dt760_004 IsNot Nothing) Then
      ' The table's own InitVars is called only when the table exists, so a data set without it
      ' stays usable with a Nothing property.
      dt760_004.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Default shape: the data set is named "ds760_004", constraints are on, and one typed table is
  ''' created and registered.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_004"
    Me.EnforceConstraints = True
    ' The parameterless table constructor runs the table's InitClass and sets its database
    ' metadata before the table is added.
    dt760_004 = New _760_004DataTable()
    Tables.Add(dt760_004)
  End Sub

  ''' <summary>
  ''' Returning False stops component-model serialization from writing out the Tables property,
  ''' since both constructors rebuild it themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returning False keeps Relations out of component-model serialization, for the same reason as
  ''' Tables.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Linear scan over Tables that returns the first table whose runtime type is exactly objtype, or
  ''' Nothing when none matches. Passing GetType(_760_004DataTable) returns the "760_004" table when
  ''' it exists. A derived or base type does not match. A match whose class is not a DataTableBase
  ''' would make the CType throw.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim table As DataTable
    For Each table In Tables
      ' The two-argument Equals is Object.Equals, so a Nothing objtype is compared without
      ' throwing and simply never matches.
      If Equals(table.GetType, objtype) Then
        Return CType(table, DataTableBase)
      End If
    Next

    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field without looking it up again. It is Nothing after deserializing a
  ''' schema without the table, and stale if Tables was changed without a call to InitVars.
  ''' </summary>
  Public ReadOnly Property _760_004() As _760_004DataTable
    Get
      Return dt760_004
    End Get
  End Property

  ''' <summary>
  ''' The copy comes from MyBase.Clone, so bridator cached dt760_004 field is not reliable. InitVars
  ''' reloads it from the copy's own Tables collection, so _760_004 on the clone returns the
  ''' clone's table and not another one.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    ' DataSet.Clone copies structure only, and the base call creates an instance of this class, so
    ' the cast holds. The copy's Tables collection is new.
    Dim cln As ds760_004 = CType(MyBase.Clone, ds760_004)

    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Partial Class _760_004DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each private field holds one DataColumn of the table. They are visible only inside this
    ''' class and its other partial parts, so only those parts can read or replace them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcProvenienza As DataColumn
    Private dcUnicoStp As DataColumn
    Private dcCalc_G As DataColumn
    Private dcCodifOld As DataColumn
    Private dcCausaEsclPar As DataColumn
    Private dcDatCessAtt As DataColumn
    Private dcBarArt As DataColumn
    Private dcSocAgricola As DataColumn
    Private dcAttAgr As DataColumn
    Private dcAtt1094 As DataColumn
    Private dcRientroLav As DataColumn
    Private dcAzCong As DataColumn
    Private dcImpFam As DataColumn
    Private dcQuotaImpresa As DataColumn
    Private dcRegContrSucc As DataColumn
    Private dcNoDetrArt13c5 As DataColumn
    Private dcRicArt85_c1 As DataColumn
    Private dcRicArt85_DedForf As DataColumn
    Private dcRicArt85_FlagDed As DataColumn
    Private dcRicArt85_Agrit As DataColumn
    Private dcRicArt85_c1094 As DataColumn
    Private dcRicArt85_c2 As DataColumn
    Private dcAltriRicavi As DataColumn
    Private dcRicArt145_FlagDed As DataColumn
    Private dcRicArt145 As DataColumn
    Private dcAdegParStudi As DataColumn
    Private dcRicAltro As DataColumn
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
    Private dcAltriCompPosDivSucc As DataColumn
    Private dcTerreni As DataColumn
    Private dcFabbricati As DataColumn
    Private dcCompPosDivAltriPF As DataColumn
    Private dcCompPosDivAltAPF As DataColumn
    Private dcTotCompPosPF As DataColumn
    Private dcUtiliSoggEstero As DataColumn
    Private dcRedditoDaTrust As DataColumn
    Private dcRecRetiImprese As DataColumn
    Private dcTotAltriCompPos As DataColumn
    Private dcReddArt32 As DataColumn
    Private dcTotCompPos As DataColumn
    Private dcEsistInizialiArt92 As DataColumn
    Private dcEsistInizialiArt93 As DataColumn
    Private dcCostiMatPrime As DataColumn
    Private dcAltreSpeseLavDip As DataColumn
    Private dcCompAmmArt95c5 As DataColumn
    Private dcNumGGIta As DataColumn
    Private dcNumGGEst As DataColumn
    Private dcSpeTrasCorr As DataColumn
    Private dcDedComplessiva As DataColumn
    Private dcTotSpeseLavDip As DataColumn
    Private dcG15SpeLavDip As DataColumn
    Private dcG15DiCuiProf As DataColumn
    Private dcG15CoCoCo As DataColumn
    Private dcUtiliAssociati As DataColumn
    Private dcQuoteAmmortamento As DataColumn
    Private dcBeniNoSupEuro516 As DataColumn
    Private dcCanoniLocFinanziaria As DataColumn
    Private dcAltriCompNegDivSucc As DataColumn
    Private dcDedAttRegimeForf As DataColumn
    Private dcSpesePiuEs_C As DataColumn
    Private dcSpesePiuEs_D As DataColumn
    Private dcSpesePiuEs_E As DataColumn
    Private dcSpesePiuEs_G As DataColumn
    Private dcSpesePiuEs As DataColumn
    Private dcNumGGComAut As DataColumn
    Private dcNumGGItaAut As DataColumn
    Private dcDedForfAut As DataColumn
    Private dcNumAutoMoto As DataColumn
    Private dcDedAutoMoto As DataColumn
    Private dcUlterioreDed As DataColumn
    Private dcSpBeniUsoProm As DataColumn
    Private dcSpeRappDed100 As DataColumn
    Private dcSpeDedParziale As DataColumn
    Private dcSpeDedParziale75 As DataColumn
    Private dcRicGestCaratt As DataColumn
    Private dcRapprLimDed As DataColumn
    Private dcSpeseNewCostDed As DataColumn
    Private dcSpeAlb As DataColumn
    Private dcSpeAlbDed As DataColumn
    Private dcSpeRappAltA As DataColumn
    Private dcTotSpeRapp As DataColumn
    Private dcDedAttAgrit As DataColumn
    Private dcIrapVirtuale10 As DataColumn
    Private dcTotAltriCompNeg As DataColumn
    Private dcTotCompNeg As DataColumn
    Private dcReddDetAltro As DataColumn
    Private dcBonusCap As DataColumn
    Private dcRetiImprese As DataColumn
    Private dcReddDetTOT As DataColumn
    Private dcDifferenza As DataColumn
    Private dcReddPart_c1 As DataColumn
    Private dcReddPart_c2 As DataColumn
    Private dcReddPart_c3 As DataColumn
    Private dcReddPart_TOT As DataColumn
    Private dcPerdPart_c1 As DataColumn
    Private dcPerdPart_c2 As DataColumn
    Private dcPerdPart_TOT As DataColumn
    Private dcPerditeNoComp As DataColumn
    Private dcReddLordo_c2 As DataColumn
    Private dcPerdNoCompIll As DataColumn
    Private dcErogLib_c1 As DataColumn
    Private dcErogLib_c2 As DataColumn
    Private dcProvEse_c1 As DataColumn
    Private dcProvEse_c2 As DataColumn
    Private dcPerdTrasfLim As DataColumn
    Private dcPerdTrasfPiena As DataColumn
    Private dcACE_SP As DataColumn
    Private dcReddPerd_EncSpPf As DataColumn
    Private dcImpSost As DataColumn
    Private dcConiugalePF As DataColumn
    Private dcReddImprPF As DataColumn
    Private dcConReddMin As DataColumn
    Private dcImprReddMin As DataColumn
    Private dcConPerdNoComp As DataColumn
    Private dcImpPerdNoComp As DataColumn
    Private dcPerditeAnno As DataColumn
    Private dcPerditePrec As DataColumn
    Private dcPerditeComp_c1 As DataColumn
    Private dcPerditeComp_c2 As DataColumn
    Private dcPerditeComp_c3 As DataColumn
    Private dcReddito_ENC_PF As DataColumn
    Private dcRitNonUtil As DataColumn
    Private dcRitNonUtil_Flag As DataColumn
    Private dcRendACE As DataColumn
    Private dcAV_CreFondC2 As DataColumn
    Private dcAV_CreEsteroC2 As DataColumn
    Private dcAV_CreAltriC2 As DataColumn
    Private dcAV_RitC2 As DataColumn
    Private dcAV_EccTrasC2 As DataColumn
    Private dcAV_AccTrasC2 As DataColumn
    Private dcSituazione As DataColumn
    Private dcReddPart_c1_Ires As DataColumn
    Private dcReddPart_c2_Ires As DataColumn
    Private dcPerdPart_c1_Ires As DataColumn
    Private dcPerdPart_c2_Ires As DataColumn
    Private dcPerdNoCompIll_Ires As DataColumn
    Private dcErogLib_c1_Ires As DataColumn
    Private dcProvEse_c1_Ires As DataColumn
    Private dcPerdTrasfLim_Ires As DataColumn
    Private dcPerdTrasfPiena_Ires As DataColumn
    Private dcACE_SP_Ires As DataColumn
    Private dcConiugalePF_Ires As DataColumn
    Private dcReddImprPF_Ires As DataColumn
    Private dcConReddMin_Ires As DataColumn
    Private dcImprReddMin_Ires As DataColumn
    Private dcConPerdNoComp_Ires As DataColumn
    Private dcImpPerdNoComp_Ires As DataColumn
    Private dcPerditePrec_Ires As DataColumn
    Private dcCompNegDivAltriPF As DataColumn
    Private dcCompNegDivAltAPF As DataColumn
    Private dcTotCompNegPF As DataColumn
    Private dcIrapDipendente As DataColumn
    Private dcDedAutotrasportatori As DataColumn
    Private dcFabbStrumImp_c2 As DataColumn
    Private dcFabbStrumImp_c4 As DataColumn
    Private dcAltriFabbImp_c2 As DataColumn
    Private dcAltriFabbImp_c4 As DataColumn
    Private dcReddSocioIres As DataColumn
    Private dcPerdSocioIres As DataColumn
    Private dcPossessoDoc As DataColumn
    Private dcTipoContrattoA As DataColumn
    Private dcTipoContrattoB As DataColumn
    Private dcTipoContrattoC As DataColumn
    Private dcCompPositivi As DataColumn
    Private dcCompNegativi As DataColumn
    Private dcFlagDedArt95c4 As DataColumn
    Private dcFlagDedArt66c5 As DataColumn
    Private dcNumModImpFam As DataColumn
    Private dcIvaDovPar As DataColumn
    Private dcG35c5Man As DataColumn
    Private dcG35c5 As DataColumn
    Private dcCodImpSost As DataColumn
    Private dcS2c1 As DataColumn
    Private dcS2c2 As DataColumn
    Private dcS2c3 As DataColumn
    Private dcS2c4 As DataColumn
    Private dcS3c1 As DataColumn
    Private dcS3c2 As DataColumn
    Private dcS3c3 As DataColumn
    Private dcS3c4 As DataColumn
    Private dcS4c1 As DataColumn
    Private dcS4c2 As DataColumn
    Private dcS4c3 As DataColumn
    Private dcS4c4 As DataColumn
    Private dcNumModSocAgr As DataColumn
    Private dcFlagUlterioreDed As DataColumn
    Private dcUnicoStpRS As DataColumn
    Private dcPlusvResidenzaEstero As DataColumn
    Private dcFlagIMU As DataColumn
    Private dcImuDed As DataColumn
    Private dcPerdTrasf_TOT As DataColumn
    Private dcPerdTrasf_TOTIres As DataColumn
    Private dcRendNozionale As DataColumn
    Private dcDedCarburanti As DataColumn
    Private dcAlloggiSociali As DataColumn
    Private dcDedAutoEntroComune As DataColumn
    Private dcFlagDedRegione As DataColumn
    Private dcDedAutoRegione As DataColumn
    Private dcReddEsenteZFU As DataColumn
    Private dcReddZFUDicuiColl As DataColumn
    Private dcFontiRinno As DataColumn
    Private dcRicaviRinno As DataColumn
    Private dcDedRinno As DataColumn
    Private dcRegForfSucc As DataColumn
    Private dcRitBonifici As DataColumn
    Private dcAV_ImposteEstereC1 As DataColumn
    Private dcVarDimCod01 As DataColumn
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
    Private dcVarDimCod15 As DataColumn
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
    Private dcVarDimCod26 As DataColumn
    Private dcVarDimVal26 As DataColumn
    Private dcVarDimCod99 As DataColumn
    Private dcVarDimVal99 As DataColumn
    Private dcVarAumFlag01 As DataColumn
    Private dcVarAumCod01 As DataColumn
    Private dcVarAumVal01 As DataColumn
    Private dcVarAumCod02 As DataColumn
    Private dcVarAumVal02 As DataColumn
    Private dcVarAumCod03 As DataColumn
    Private dcVarAumCod04 As DataColumn
    Private dcVarAumVal04 As DataColumn
    Private dcVarAumCod06 As DataColumn
    Private dcVarAumVal06 As DataColumn
    Private dcVarAumCod08 As DataColumn
    Private dcVarAumCod09 As DataColumn
    Private dcVarAumCod10 As DataColumn
    Private dcVarAumCod11 As DataColumn
    Private dcVarAumCod12 As DataColumn
    Private dcVarAumVal12 As DataColumn
    Private dcVarAumCod13 As DataColumn
    Private dcVarAumVal13 As DataColumn
    Private dcVarAumCod15 As DataColumn
    Private dcVarAumVal15 As DataColumn
    Private dcVarAumCod99 As DataColumn
    Private dcVarDimCod21 As DataColumn
    Private dcVarDimVal21 As DataColumn
    Private dcVarDimCod24 As DataColumn
    Private dcVarDimVal24 As DataColumn
    Private dcVarDimCod25 As DataColumn
    Private dcAV_ImpEstereC2 As DataColumn
    Private dcAltreSpPiuEsDed As DataColumn
    Private dcAltreSpDedRicavi As DataColumn
    Private dcVarDimCod27 As DataColumn
    Private dcVarDimVal27 As DataColumn
    Private dcVarAumCod17 As DataColumn
    Private dcVarAumVal17 As DataColumn
    Private dcVarDimCod28 As DataColumn
    Private dcVarDimVal28 As DataColumn
    Private dcVarDimCod29 As DataColumn
    Private dcVarDimVal29 As DataColumn
    Private dcDeduzioneCarburanti As DataColumn
    Private dcG41_Art167 As DataColumn
    Private dcG41_NumProgr As DataColumn
    Private dcG41_CodIdEst As DataColumn
    Private dcG41_CodEst As DataColumn
    Private dcG41_Periodo5 As DataColumn
    Private dcG41_Periodo4 As DataColumn
    Private dcG41_Periodo3 As DataColumn
    Private dcG41_Periodo2 As DataColumn
    Private dcG41_Periodo1 As DataColumn
    Private dcG41_PerdNetta As DataColumn
    Private dcG41_ReddImp As DataColumn
    Private dcG41_PerdNettaRes As DataColumn
    Private dcG41_PerdNettaResTr As DataColumn
    Private dcG41_CodFis As DataColumn
    Private dcSpManutComp As DataColumn
    Private dcSpManutDedEs As DataColumn
    Private dcPatentBox_c2 As DataColumn
    Private dcDocumentazione_c3 As DataColumn
    Private dcVarDimVal28_29_Ires As DataColumn
    Private dcRicAttSin_Forf As DataColumn
    Private dcRicAltreAtt_Forf As DataColumn
    Private dcRicFontiRinno_Forf As DataColumn
    Private dcRicEno_Oleo As DataColumn
    Private dcVarAumCod20 As DataColumn
    Private dcVarAumVal20 As DataColumn
    Private dcVarAumCod21 As DataColumn
    Private dcVarAumVal21 As DataColumn
    Private dcEsistInizialiArt94 As DataColumn
    Private dcTotEsistIniziali As DataColumn
    Private dcDedForfRicaviG2 As DataColumn
    Private dcDedForfRicaviG4 As DataColumn
    Private dcTotDedForfRicavi As DataColumn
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
    Private dcMaggAmmCod36 As DataColumn
    Private dcMaggCanoniCod36 As DataColumn
    Private dcMaggAmmCod37 As DataColumn
    Private dcMaggCanoniCod37 As DataColumn
    Private dcMaggAmmCod38 As DataColumn
    Private dcMaggCanoniCod38 As DataColumn
    Private dcEsenteImpSocC3 As DataColumn
    Private dcEsenteImpSocC4 As DataColumn
    Private dcVarDimCod40 As DataColumn
    Private dcVarDimVal40 As DataColumn
    Private dcG41_PerdNettaRic As DataColumn
    Private dcVarAumCod22 As DataColumn
    Private dcVarAumVal22 As DataColumn
    Private dcVarAumCod23 As DataColumn
    Private dcVarAumVal23 As DataColumn
    Private dcVarAumCod25 As DataColumn
    Private dcVarAumVal25 As DataColumn
    Private dcVarAumCod26 As DataColumn
    Private dcVarAumVal26 As DataColumn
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
    ''' <summary>
    ''' The flag column sits beside ErogLib_c2 by name only. Declaration order here does not set
    ''' column order in the table.
    ''' </summary>
    Private dcErogLib_c2_Flag As DataColumn
    ''' <summary>
    ''' The Sys_ columns are declared like every data column above, as private DataColumn fields of
    ''' the same class.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Friend: only code in the same assembly can create a table. It is named "760_004", matching
    ''' the name that InitVars and the deserializing constructor look up, and it builds its columns
    ''' through InitClass before the metadata is set.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_004")
      InitClass()
      ' These five metadata values are repeated verbatim in the DataTable-based constructor.
      ' Change them in both places, or tables rebuilt through deserialization will carry different
      ' metadata than fresh ones.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      ' OrdineAggiornamento is 0 for this table in both constructors.
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Only the name is taken from the given table. Bridator columns and rows are not copied and
    ''' InitClass is not called, so the columns come from the Merge that follows in the
    ''' deserializing constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' On the deserializing path the name is "760_004", taken from the scratch schema's table, so
      ' InitVars still finds the table by that name.
      MyBase.New(table.TableName)

      ' Same metadata as the parameterless constructor, so a table rebuilt from a serialized
      ' schema matches one built by InitClass.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

  End Class
End Class
