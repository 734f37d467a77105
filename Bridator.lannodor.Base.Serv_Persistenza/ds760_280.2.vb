' Defines the column schema and primary key of the _760_280 table held in the ds760_280 data set,
' and gives callers direct access to the column objects. InitClass creates each column with its
' data type, length bound and null rule, and appends the columns in a fixed order that sets their
' ordinals. It ends by adding a five-column unique constraint, which also becomes the table's
' primary key. The read-only Column properties return the DataColumn objects that InitClass
' stored, so row values can be read and written by column reference rather than by name. InitClass
' has to have run before those properties are used or any row is added, since both rely on the
' fields it assigns.
Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes

Partial Public Class ds760_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_280DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Builds the whole schema in one pass and must not run twice on the same table. A second
        ''' call would create new columns whose names are already in Columns, and Columns.Add throws
        ''' DuplicateNameException for a repeated name.
        ''' </summary>
        Private Sub InitClass()
            ' Every column passes Nothing as bridator expression, so none is computed and each value is
            ' stored as written. MappingType.Element makes each value an XML element named after
            ' the column. Renaming the string changes that XML shape and the name that source
            ' columns are matched against by default.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns when a value is written. Assigning a string
            ' longer than one character to FLAG raises an ArgumentException rather than
            ' truncating, so the column holds only DBNull or a string of at most one character.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add attaches the column to this table and gives it the next free ordinal.
            ' The sequence of Add calls in this method is therefore the column order seen by code
            ' that reads rows by index, and the order of elements written to XML.
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Six is an upper bound, not a fixed width. A five-character value is stored unchanged
            ' and a seven-character one is rejected on assignment, so any padding or fixed format
            ' must be applied by whoever writes DatVar.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' OraVar follows the same rule with a limit of four: "1234" is accepted, while a
            ' five-character string makes the assignment throw.
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit is a one-character string like FLAG, not a Boolean. The table accepts any
            ' single character or DBNull and checks no list of allowed values, so any such rule
            ' belongs to the code that writes it.
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The three Chiave columns have different bounds: four here and three on the two
            ' Custom ones. A key part that is too long fails at assignment with the length error,
            ' before any uniqueness check is made.
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry lives only in ExtendedProperties, which the DataTable itself does not
            ' act on; uniqueness comes from the constraint added at the end of this method. Code
            ' reading the marker finds it on ChiavePadreDic, ChiavePadreCustom and ChiaveCustom,
            ' but not on Sys_NumArc or Sys_Identity, although both are also in that constraint.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' As parts of a composite key, ChiavePadreDic, ChiavePadreCustom and ChiaveCustom may
            ' each repeat across rows. Only the full combination with Sys_NumArc and Sys_Identity
            ' has to differ between two rows.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ForzaDati is another one-character string column with no default value, so a new row
            ' holds DBNull in it until something is written.
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            ' From here on, most fields are Long with no MaxLength and no default, so each new row
            ' starts with DBNull in them. Converting such a value with CLng or DirectCast without
            ' first testing for DBNull throws InvalidCastException.
            Me.dcPlusv_Rateizz = New System.Data.DataColumn("Plusv_Rateizz", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Long is a 64-bit integer type, so these columns keep whole numbers only; no
            ' fractional part is stored, and values must lie within the Long range.
            Me.Columns.Add(Me.dcPlusv_Rateizz)
            Me.dcPlusv_NoRateizz = New System.Data.DataColumn("Plusv_NoRateizz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPlusv_NoRateizz)
            Me.dcComp95c5_Es = New System.Data.DataColumn("Comp95c5_Es", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5_Es)
            Me.dcComp95c5NoSoc_Es = New System.Data.DataColumn("Comp95c5NoSoc_Es", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5NoSoc_Es)
            ' SpeseMan and SpeseMan_Es are separate stored columns with no expression or relation
            ' tying them together, so writing one leaves the other as it was.
            Me.dcSpeseMan = New System.Data.DataColumn("SpeseMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseMan)
            Me.dcSpeseMan_Es = New System.Data.DataColumn("SpeseMan_Es", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseMan_Es)
            ' Comp95c5Prof_Es and Comp95c5NoSocCo_Es follow Comp95c5_Es and Comp95c5NoSoc_Es in
            ' ordinal order but are distinct columns. Code that handles this group by name has to
            ' list all four.
            Me.dcComp95c5Prof_Es = New System.Data.DataColumn("Comp95c5Prof_Es", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5Prof_Es)
            Me.dcComp95c5NoSocCo_Es = New System.Data.DataColumn("Comp95c5NoSocCo_Es", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComp95c5NoSocCo_Es)
            Me.dcSpeTrasf = New System.Data.DataColumn("SpeTrasf", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeTrasf)
            Me.dcImpIndirEsCorr = New System.Data.DataColumn("ImpIndirEsCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpIndirEsCorr)
            Me.dcIMU_IRAP_Ded = New System.Data.DataColumn("IMU_IRAP_Ded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIMU_IRAP_Ded)
            Me.dcDedAuto = New System.Data.DataColumn("DedAuto", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDedAuto)
            Me.dcCostiEsCorr = New System.Data.DataColumn("CostiEsCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiEsCorr)
            Me.dcDivInded = New System.Data.DataColumn("DivInded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivInded)
            Me.dcDivBlackList_Ind = New System.Data.DataColumn("DivBlackList_Ind", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDivBlackList_Ind)
            Me.dcInd_RicAltro = New System.Data.DataColumn("Ind_RicAltro", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInd_RicAltro)
            Me.dcInd_RicRemTit = New System.Data.DataColumn("Ind_RicRemTit", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInd_RicRemTit)
            Me.dcIntPass_Ind = New System.Data.DataColumn("IntPass_Ind", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntPass_Ind)
            Me.dcSpRappr = New System.Data.DataColumn("SpRappr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpRappr)
            Me.dcRicaviLettF = New System.Data.DataColumn("RicaviLettF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicaviLettF)
            Me.dcAltriProvRic = New System.Data.DataColumn("AltriProvRic", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriProvRic)
            Me.dcIncrLavInt = New System.Data.DataColumn("IncrLavInt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIncrLavInt)
            Me.dcRicAggioFisso = New System.Data.DataColumn("RicAggioFisso", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicAggioFisso)
            Me.dcEsIniAggFisso = New System.Data.DataColumn("EsIniAggFisso", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsIniAggFisso)
            ' The column name ends in a capital T. Name lookups through Columns try an exact match
            ' first and then fall back to a case-insensitive one, so "EsIniAggFissoTot" still
            ' finds this column. XML written from the table, however, uses the exact spelling, and
            ' XML element names are case-sensitive.
            Me.dcEsIniAggFissoToT = New System.Data.DataColumn("EsIniAggFissoToT", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsIniAggFissoToT)
            Me.dcRimFinAggFisso = New System.Data.DataColumn("RimFinAggFisso", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRimFinAggFisso)
            ' This suffix is spelled Tot, unlike EsIniAggFissoToT above. Code that builds these
            ' names from a pattern must use each spelling as it stands.
            Me.dcRimFinAggFissoTot = New System.Data.DataColumn("RimFinAggFissoTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRimFinAggFissoTot)
            Me.dcCostiAggFisso = New System.Data.DataColumn("CostiAggFisso", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiAggFisso)
            Me.dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiMatPrime)
            Me.dcCostiMatPrimeTot = New System.Data.DataColumn("CostiMatPrimeTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiMatPrimeTot)
            Me.dcAltriCompPosImp = New System.Data.DataColumn("AltriCompPosImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompPosImp)
            Me.dcCostiProdServ = New System.Data.DataColumn("CostiProdServ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiProdServ)
            Me.dcAltriCostiServ = New System.Data.DataColumn("AltriCostiServ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCostiServ)
            Me.dcLeasingBeniMob = New System.Data.DataColumn("LeasingBeniMob", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLeasingBeniMob)
            Me.dcGodBMobNoFin = New System.Data.DataColumn("GodBMobNoFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcGodBMobNoFin)
            Me.dcAltriCostiGodBeni = New System.Data.DataColumn("AltriCostiGodBeni", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCostiGodBeni)
            Me.dcAltreSpProfEst = New System.Data.DataColumn("AltreSpProfEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpProfEst)
            Me.dcAltreSpCoCoCo = New System.Data.DataColumn("AltreSpCoCoCo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpCoCoCo)
            Me.dcAltreSpLavDip = New System.Data.DataColumn("AltreSpLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreSpLavDip)
            Me.dcSpBeni516Euro = New System.Data.DataColumn("SpBeni516Euro", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpBeni516Euro)
            Me.dcAmmBeniStrum = New System.Data.DataColumn("AmmBeniStrum", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmBeniStrum)
            Me.dcAltreQuoteAmm = New System.Data.DataColumn("AltreQuoteAmm", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreQuoteAmm)
            Me.dcAccantonamenti = New System.Data.DataColumn("Accantonamenti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccantonamenti)
            Me.dcAbRivisteGiornali = New System.Data.DataColumn("AbRivisteGiornali", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAbRivisteGiornali)
            Me.dcAltriOneriGest = New System.Data.DataColumn("AltriOneriGest", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriOneriGest)
            Me.dcAssSoloLavoro = New System.Data.DataColumn("AssSoloLavoro", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAssSoloLavoro)
            Me.dcAltriCompNeg = New System.Data.DataColumn("AltriCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNeg)
            Me.dcAltroGestFin = New System.Data.DataColumn("AltroGestFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltroGestFin)
            Me.dcAltriIntOneriFin = New System.Data.DataColumn("AltriIntOneriFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriIntOneriFin)
            Me.dcBeniLocFin = New System.Data.DataColumn("BeniLocFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBeniLocFin)
            Me.dcAltriBeniStrum = New System.Data.DataColumn("AltriBeniStrum", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriBeniStrum)
            Me.dcContrAmmSoci = New System.Data.DataColumn("ContrAmmSoci", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcContrAmmSoci)
            Me.dcCanoniB_Strum = New System.Data.DataColumn("CanoniB_Strum", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCanoniB_Strum)
            ' Ricavi and RicaviTot are two independent stored columns. The table does not keep the
            ' total in step with bridator parts, so whoever writes one must write the other.
            Me.dcRicavi = New System.Data.DataColumn("Ricavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicavi)
            Me.dcRicaviTot = New System.Data.DataColumn("RicaviTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRicaviTot)
            Me.dcAltriProv = New System.Data.DataColumn("AltriProv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriProv)
            Me.dcAltriProvPosTot = New System.Data.DataColumn("AltriProvPosTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriProvPosTot)
            Me.dcEsIniOpere = New System.Data.DataColumn("EsIniOpere", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsIniOpere)
            Me.dcRimFinOpere = New System.Data.DataColumn("RimFinOpere", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRimFinOpere)
            Me.dcEsIniMerci_Tot = New System.Data.DataColumn("EsIniMerci_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsIniMerci_Tot)
            Me.dcRimFinMerci_Tot = New System.Data.DataColumn("RimFinMerci_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRimFinMerci_Tot)
            Me.dcSpeAcqServiziCalc = New System.Data.DataColumn("SpeAcqServiziCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeAcqServiziCalc)
            ' EsIniMerci_Min and RimFinMerci_Min are added after SpeAcqServiziCalc rather than
            ' next to their _Tot counterparts, so the ordinals of each pair are not adjacent.
            ' Pairing them by a fixed index offset would match the wrong columns.
            Me.dcEsIniMerci_Min = New System.Data.DataColumn("EsIniMerci_Min", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEsIniMerci_Min)
            Me.dcRimFinMerci_Min = New System.Data.DataColumn("RimFinMerci_Min", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRimFinMerci_Min)
            Me.dcCostoGodi = New System.Data.DataColumn("CostoGodi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostoGodi)
            Me.dcSpeseLavDip = New System.Data.DataColumn("SpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSpeseLavDip)
            Me.dcQuoAmmSpe = New System.Data.DataColumn("QuoAmmSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoAmmSpe)
            Me.dcAccantonamenti_Tot = New System.Data.DataColumn("Accantonamenti_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Accantonamenti_Tot and Accantonamenti_Ind are stored apart from Accantonamenti,
            ' which is added much earlier. None of the three is derived from another by the table.
            Me.Columns.Add(Me.dcAccantonamenti_Tot)
            Me.dcAccantonamenti_Ind = New System.Data.DataColumn("Accantonamenti_Ind", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccantonamenti_Ind)
            Me.dcOneriDiversi = New System.Data.DataColumn("OneriDiversi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriDiversi)
            Me.dcGestioneFinCalc = New System.Data.DataColumn("GestioneFinCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcGestioneFinCalc)
            Me.dcInteressiFinCalc = New System.Data.DataColumn("InteressiFinCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInteressiFinCalc)
            Me.dcValBeniStr = New System.Data.DataColumn("ValBeniStr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcValBeniStr)
            Me.dcQuadratura = New System.Data.DataColumn("Quadratura", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuadratura)
            Me.dcReddito = New System.Data.DataColumn("Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddito)
            Me.dcTerFabbImpo = New System.Data.DataColumn("TerFabbImpo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTerFabbImpo)
            ' The _Flag columns are Short, not String or Boolean. They accept whole numbers from
            ' -32768 to 32767, and a value outside that range fails on assignment, so these flags
            ' are small numbers rather than one-character codes like FLAG.
            Me.dcTerFabbImpo_Flag = New System.Data.DataColumn("TerFabbImpo_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTerFabbImpo_Flag)
            Me.dcPerdCreditiDed = New System.Data.DataColumn("PerdCreditiDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdCreditiDed)
            ' The flag name is not the value column's name plus "_Flag": PerdCreditiDed pairs with
            ' PerdCredDed_Flag. Code that derives a flag name by appending a suffix would not find
            ' this column.
            Me.dcPerdCredDed_Flag = New System.Data.DataColumn("PerdCredDed_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdCredDed_Flag)
            Me.dcAltriCompPosDaRed = New System.Data.DataColumn("AltriCompPosDaRed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompPosDaRed)
            Me.dcAltriCompNegDaRed = New System.Data.DataColumn("AltriCompNegDaRed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNegDaRed)
            Me.dcErogLibDaContab = New System.Data.DataColumn("ErogLibDaContab", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLibDaContab)
            Me.dcErogLibInded = New System.Data.DataColumn("ErogLibInded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLibInded)
            Me.dcErogLibDed = New System.Data.DataColumn("ErogLibDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErogLibDed)
            ' IntPass_Ind_Flag is added long after IntPass_Ind, so the value and its flag sit at
            ' distant ordinals and must be addressed separately.
            Me.dcIntPass_Ind_Flag = New System.Data.DataColumn("IntPass_Ind_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntPass_Ind_Flag)
            Me.dcBeniDistrAggio = New System.Data.DataColumn("BeniDistrAggio", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBeniDistrAggio)
            Me.dcBeniDistrTot = New System.Data.DataColumn("BeniDistrTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBeniDistrTot)
            Me.dcMaggiorazioni = New System.Data.DataColumn("Maggiorazioni", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggiorazioni)
            Me.dcTrasferimenti = New System.Data.DataColumn("Trasferimenti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTrasferimenti)
            Me.dcMinusvalenzeF23 = New System.Data.DataColumn("MinusvalenzeF23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMinusvalenzeF23)
            Me.dcAccTFRFondi = New System.Data.DataColumn("AccTFRFondi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccTFRFondi)
            Me.dcEsenteIva = New System.Data.DataColumn("EsenteIva", GetType(String), Nothing, System.Data.MappingType.Element)
            ' EsenteIva is again a one-character string, unlike the Short _Flag columns around it.
            ' Code that sets flags here must use the right type for each column.
            Me.dcEsenteIva.MaxLength = 1
            Me.Columns.Add(Me.dcEsenteIva)
            Me.dcVolAff = New System.Data.DataColumn("VolAff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVolAff)
            Me.dcAltreOp = New System.Data.DataColumn("AltreOp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltreOp)
            Me.dcIva = New System.Data.DataColumn("Iva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIva)
            ' Iva, IvaDiCuiAnniPrec and IvaDiCuiAnnoCorr are three independent Long columns. The
            ' table does not check that the two parts add up to Iva, so a writer that changes one
            ' must update the others itself.
            Me.dcIvaDiCuiAnniPrec = New System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaDiCuiAnniPrec)
            Me.dcIvaDiCuiAnnoCorr = New System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaDiCuiAnnoCorr)
            Me.dcIvaIntrattenimento = New System.Data.DataColumn("IvaIntrattenimento", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIvaIntrattenimento)
            Me.dcAltraIva = New System.Data.DataColumn("AltraIva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltraIva)
            Me.dcF32_StudiB = New System.Data.DataColumn("F32_StudiB", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF32_StudiB)
            Me.dcF35_StudiC = New System.Data.DataColumn("F35_StudiC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF35_StudiC)
            Me.dcSplitPayment = New System.Data.DataColumn("SplitPayment", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSplitPayment)
            Me.dcIntCanoniImm_Tot = New System.Data.DataColumn("IntCanoniImm_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniImm_Tot)
            Me.dcIntCanoniMat_Tot = New System.Data.DataColumn("IntCanoniMat_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniMat_Tot)
            Me.dcIntCanoniImm_Ded = New System.Data.DataColumn("IntCanoniImm_Ded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniImm_Ded)
            Me.dcIntCanoniMat_Ded = New System.Data.DataColumn("IntCanoniMat_Ded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntCanoniMat_Ded)
            Me.dcTotCompPosNeg = New System.Data.DataColumn("TotCompPosNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCompPosNeg)
            Me.dcFlagCassa = New System.Data.DataColumn("FlagCassa", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagCassa.MaxLength = 1
            Me.Columns.Add(Me.dcFlagCassa)
            ' CompPosZ901 to CompPosZ904 are four separate columns with numbered names, not an
            ' array. Code that loops over them has to build or list each of the four names.
            Me.dcCompPosZ901 = New System.Data.DataColumn("CompPosZ901", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ901)
            Me.dcCompPosZ902 = New System.Data.DataColumn("CompPosZ902", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ902)
            Me.dcCompPosZ903 = New System.Data.DataColumn("CompPosZ903", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ903)
            Me.dcCompPosZ904 = New System.Data.DataColumn("CompPosZ904", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompPosZ904)
            ' The suffix here is _F rather than _Flag, but the type is the same Short as the _Flag
            ' columns. A search for "_Flag" would miss this column.
            Me.dcAltriCompNegDaRed_F = New System.Data.DataColumn("AltriCompNegDaRed_F", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriCompNegDaRed_F)
            Me.dcMaggiorazioni_Flag = New System.Data.DataColumn("Maggiorazioni_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggiorazioni_Flag)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Holds at most three characters. It carries no "PK" marker, yet it is part of the key
            ' set by the constraint below, so it ends up refusing DBNull just like the Chiave
            ' columns.
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' AllowDBNull False works together with AutoIncrement here: the table supplies the
            ' value itself, so a new row never reaches the null check empty in this column.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' With seed 1 and step 1, rows added without an explicit value get 1, 2, 3 in turn.
            ' Removing the row numbered 2 does not free that number; the next added row still gets
            ' 4.
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic refuses DBNull but has neither AutoIncrement nor a default. A row added
            ' without a value here fails with NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this constraint the table's primary key: PrimaryKey becomes
            ' these five columns, they stop accepting DBNull, and Rows.Find takes five values in
            ' this order. The constraint must follow all five Columns.Add calls, because it can
            ' only cover columns that belong to this table. While constraints are enforced, a row
            ' whose five values all equal another row's raises ConstraintException. Because
            ' Sys_Identity numbers rows 1, 2, 3 as they are added, two rows with the same three
            ' Chiave values and the same Sys_NumArc still differ.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_280", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#Region "Wrappers per le colonne di tipo Value"

#Region "      Proprietà 'FLAG'"
        '--------------------------------------

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Returns the DataColumn object that InitClass assigned, by reference. Changes
                ' made through it, such as a new MaxLength or Caption, apply to the table's live
                ' schema and so to every row.
                Return Me.dcFLAG
            End Get
        End Property

#End Region 'Proprietà 'FLAG''

#Region "      Proprietà 'DatVar'"
        '--------------------------------------

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' Using this object as the key of a DataRow indexer avoids a lookup by name. The
                ' value read through it is either DBNull or a String of at most six characters.
                Return Me.dcDatVar
            End Get
        End Property

#End Region 'Proprietà 'DatVar''

#Region "      Proprietà 'OraVar'"
        '--------------------------------------

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

#End Region 'Proprietà 'OraVar''

#Region "      Proprietà 'FlagEdit'"
        '--------------------------------------

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

#End Region 'Proprietà 'FlagEdit''

#Region "      Proprietà 'ChiavePadreDic'"
        '--------------------------------------

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                ' ChiavePadreDic is a key column. Writing it on a row already in the table checks
                ' the five-column constraint at once, unless the row is inside BeginEdit; in that
                ' case the check waits until EndEdit.
                Return Me.dcChiavePadreDic
            End Get
        End Property

#End Region 'Proprietà 'ChiavePadreDic''

#Region "      Proprietà 'ChiavePadreCustom'"
        '--------------------------------------

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                ' Returns ChiavePadreCustom, a key part limited to three characters. Once the
                ' constraint has made it part of the primary key, DBNull is refused, so a new row
                ' must receive a value here before it is added.
                Return Me.dcChiavePadreCustom
            End Get
        End Property

#End Region 'Proprietà 'ChiavePadreCustom''

#Region "      Proprietà 'ChiaveCustom'"
        '--------------------------------------

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' Rows.Find on this table expects values for all five key columns in the
                ' constraint's order, with ChiaveCustom third. Passing only the three Chiave
                ' values raises an ArgumentException.
                Return Me.dcChiaveCustom
            End Get
        End Property

#End Region 'Proprietà 'ChiaveCustom''

#Region "      Proprietà 'ForzaDati'"
        '--------------------------------------

        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                ' ForzaDati is not part of the key, so any number of rows may share a value in it,
                ' including DBNull.
                Return Me.dcForzaDati
            End Get
        End Property

#End Region 'Proprietà 'ForzaDati''

#Region "      Proprietà 'Plusv_Rateizz'"
        '--------------------------------------

        Public ReadOnly Property Plusv_RateizzColumn() As System.Data.DataColumn
            Get
                ' Values read through this column come back as a boxed Long or as DBNull. Test
                ' with IsNull or compare with DBNull.Value before converting.
                Return Me.dcPlusv_Rateizz
            End Get
        End Property

#End Region 'Proprietà 'Plusv_Rateizz''

#Region "      Proprietà 'Plusv_NoRateizz'"
        '--------------------------------------

        Public ReadOnly Property Plusv_NoRateizzColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusv_NoRateizz
            End Get
        End Property

#End Region 'Proprietà 'Plusv_NoRateizz''

#Region "      Proprietà 'Comp95c5_Es'"
        '--------------------------------------

        Public ReadOnly Property Comp95c5_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5_Es
            End Get
        End Property

#End Region 'Proprietà 'Comp95c5_Es''

#Region "      Proprietà 'Comp95c5NoSoc_Es'"
        '--------------------------------------

        Public ReadOnly Property Comp95c5NoSoc_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5NoSoc_Es
            End Get
        End Property

#End Region 'Proprietà 'Comp95c5NoSoc_Es''

#Region "      Proprietà 'SpeseMan'"
        '--------------------------------------

        Public ReadOnly Property SpeseManColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseMan
            End Get
        End Property

#End Region 'Proprietà 'SpeseMan''

#Region "      Proprietà 'SpeseMan_Es'"
        '--------------------------------------

        Public ReadOnly Property SpeseMan_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseMan_Es
            End Get
        End Property

#End Region 'Proprietà 'SpeseMan_Es''

#Region "      Proprietà 'Comp95c5Prof_Es'"
        '--------------------------------------

        Public ReadOnly Property Comp95c5Prof_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5Prof_Es
            End Get
        End Property

#End Region 'Proprietà 'Comp95c5Prof_Es''

#Region "      Proprietà 'Comp95c5NoSocCo_Es'"
        '--------------------------------------

        Public ReadOnly Property Comp95c5NoSocCo_EsColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5NoSocCo_Es
            End Get
        End Property

#End Region 'Proprietà 'Comp95c5NoSocCo_Es''

#Region "      Proprietà 'SpeTrasf'"
        '--------------------------------------

        Public ReadOnly Property SpeTrasfColumn() As System.Data.DataColumn
            Get
                ' DataRow.Field(Of Long?) with this column reads a missing value as Nothing
                ' instead of throwing. It is an alternative to an explicit DBNull test for this
                ' and the other Long columns.
                Return Me.dcSpeTrasf
            End Get
        End Property

#End Region 'Proprietà 'SpeTrasf''

#Region "      Proprietà 'ImpIndirEsCorr'"
        '--------------------------------------

        Public ReadOnly Property ImpIndirEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIndirEsCorr
            End Get
        End Property

#End Region 'Proprietà 'ImpIndirEsCorr''

#Region "      Proprietà 'IMU_IRAP_Ded'"
        '--------------------------------------

        Public ReadOnly Property IMU_IRAP_DedColumn() As System.Data.DataColumn
            Get
                Return Me.dcIMU_IRAP_Ded
            End Get
        End Property

#End Region 'Proprietà 'IMU_IRAP_Ded''

#Region "      Proprietà 'DedAuto'"
        '--------------------------------------

        Public ReadOnly Property DedAutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcDedAuto
            End Get
        End Property

#End Region 'Proprietà 'DedAuto''

#Region "      Proprietà 'CostiEsCorr'"
        '--------------------------------------

        Public ReadOnly Property CostiEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiEsCorr
            End Get
        End Property

#End Region 'Proprietà 'CostiEsCorr''

#Region "      Proprietà 'DivInded'"
        '--------------------------------------

        Public ReadOnly Property DivIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcDivInded
            End Get
        End Property

#End Region 'Proprietà 'DivInded''

#Region "      Proprietà 'DivBlackList_Ind'"
        '--------------------------------------

        Public ReadOnly Property DivBlackList_IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcDivBlackList_Ind
            End Get
        End Property

#End Region 'Proprietà 'DivBlackList_Ind''

#Region "      Proprietà 'Ind_RicAltro'"
        '--------------------------------------

        Public ReadOnly Property Ind_RicAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcInd_RicAltro
            End Get
        End Property

#End Region 'Proprietà 'Ind_RicAltro''

#Region "      Proprietà 'Ind_RicRemTit'"
        '--------------------------------------

        Public ReadOnly Property Ind_RicRemTitColumn() As System.Data.DataColumn
            Get
                Return Me.dcInd_RicRemTit
            End Get
        End Property

#End Region 'Proprietà 'Ind_RicRemTit''

#Region "      Proprietà 'IntPass_Ind'"
        '--------------------------------------

        Public ReadOnly Property IntPass_IndColumn() As System.Data.DataColumn
            Get
                ' This Long value and the Short column IntPass_Ind_Flag are independent, so
                ' reading one tells nothing about the other.
                Return Me.dcIntPass_Ind
            End Get
        End Property

#End Region 'Proprietà 'IntPass_Ind''

#Region "      Proprietà 'SpRappr'"
        '--------------------------------------

        Public ReadOnly Property SpRapprColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpRappr
            End Get
        End Property

#End Region 'Proprietà 'SpRappr''

#Region "      Proprietà 'RicaviLettF'"
        '--------------------------------------

        Public ReadOnly Property RicaviLettFColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicaviLettF
            End Get
        End Property

#End Region 'Proprietà 'RicaviLettF''

#Region "      Proprietà 'AltriProvRic'"
        '--------------------------------------

        Public ReadOnly Property AltriProvRicColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriProvRic
            End Get
        End Property

#End Region 'Proprietà 'AltriProvRic''

#Region "      Proprietà 'IncrLavInt'"
        '--------------------------------------

        Public ReadOnly Property IncrLavIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcIncrLavInt
            End Get
        End Property

#End Region 'Proprietà 'IncrLavInt''

#Region "      Proprietà 'RicAggioFisso'"
        '--------------------------------------

        Public ReadOnly Property RicAggioFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAggioFisso
            End Get
        End Property

#End Region 'Proprietà 'RicAggioFisso''

#Region "      Proprietà 'EsIniAggFisso'"
        '--------------------------------------

        Public ReadOnly Property EsIniAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcEsIniAggFisso
            End Get
        End Property

#End Region 'Proprietà 'EsIniAggFisso''

#Region "      Proprietà 'EsIniAggFissoToT'"
        '--------------------------------------

        Public ReadOnly Property EsIniAggFissoToTColumn() As System.Data.DataColumn
            Get
                ' Property names repeat the column names exactly, so this accessor keeps the
                ' capital T of EsIniAggFissoToT. A rename must change the column string and this
                ' property together.
                Return Me.dcEsIniAggFissoToT
            End Get
        End Property

#End Region 'Proprietà 'EsIniAggFissoToT''

#Region "      Proprietà 'RimFinAggFisso'"
        '--------------------------------------

        Public ReadOnly Property RimFinAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRimFinAggFisso
            End Get
        End Property

#End Region 'Proprietà 'RimFinAggFisso''

#Region "      Proprietà 'RimFinAggFissoTot'"
        '--------------------------------------

        Public ReadOnly Property RimFinAggFissoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcRimFinAggFissoTot
            End Get
        End Property

#End Region 'Proprietà 'RimFinAggFissoTot''

#Region "      Proprietà 'CostiAggFisso'"
        '--------------------------------------

        Public ReadOnly Property CostiAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiAggFisso
            End Get
        End Property

#End Region 'Proprietà 'CostiAggFisso''

#Region "      Proprietà 'CostiMatPrime'"
        '--------------------------------------

        Public ReadOnly Property CostiMatPrimeColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiMatPrime
            End Get
        End Property

#End Region 'Proprietà 'CostiMatPrime''

#Region "      Proprietà 'CostiMatPrimeTot'"
        '--------------------------------------

        Public ReadOnly Property CostiMatPrimeTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiMatPrimeTot
            End Get
        End Property

#End Region 'Proprietà 'CostiMatPrimeTot''

#Region "      Proprietà 'AltriCompPosImp'"
        '--------------------------------------

        Public ReadOnly Property AltriCompPosImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCompPosImp
            End Get
        End Property

#End Region 'Proprietà 'AltriCompPosImp''

#Region "      Proprietà 'CostiProdServ'"
        '--------------------------------------

        Public ReadOnly Property CostiProdServColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiProdServ
            End Get
        End Property

#End Region 'Proprietà 'CostiProdServ''

#Region "      Proprietà 'AltriCostiServ'"
        '--------------------------------------

        Public ReadOnly Property AltriCostiServColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCostiServ
            End Get
        End Property

#End Region 'Proprietà 'AltriCostiServ''

#Region "      Proprietà 'LeasingBeniMob'"
        '--------------------------------------

        Public ReadOnly Property LeasingBeniMobColumn() As System.Data.DataColumn
            Get
                Return Me.dcLeasingBeniMob
            End Get
        End Property

#End Region 'Proprietà 'LeasingBeniMob''

#Region "      Proprietà 'GodBMobNoFin'"
        '--------------------------------------

        Public ReadOnly Property GodBMobNoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcGodBMobNoFin
            End Get
        End Property

#End Region 'Proprietà 'GodBMobNoFin''

#Region "      Proprietà 'AltriCostiGodBeni'"
        '--------------------------------------

        Public ReadOnly Property AltriCostiGodBeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCostiGodBeni
            End Get
        End Property

#End Region 'Proprietà 'AltriCostiGodBeni''

#Region "      Proprietà 'AltreSpProfEst'"
        '--------------------------------------

        Public ReadOnly Property AltreSpProfEstColumn() As System.Data.DataColumn
            Get
                ' Returns the AltreSpProfEst column, a nullable Long with no default. A row where
                ' it was never written holds DBNull, not zero, and comparisons across rows must
                ' treat the two differently.
                Return Me.dcAltreSpProfEst
            End Get
        End Property

#End Region 'Proprietà 'AltreSpProfEst''



#End Region 'Wrappers per le colonne di tipo Value

    End Class 'Classe _760_280DataTable

End Class
