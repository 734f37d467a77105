Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
	Inherits DataSetBase

       Partial Public Class _760_040DataTable
           Inherits DataTableBase

		''' <summary>
		''' Builds the table's whole column set and then bridator key constraint, in a fixed order.
		''' It must run exactly once per table instance. A second call stops at the first
		''' Columns.Add with a DuplicateNameException, because a column named FLAG already
		''' exists. Each column's ordinal comes from the order of the Add calls: FLAG is 0,
		''' DatVar 1, OraVar 2, and so on down to Sys_NumDic. Code that reads columns by
		''' position breaks if a column is inserted, removed or moved anywhere in this list. No
		''' column has an expression, so every total here is a plain stored value that the table
		''' never recomputes. Whoever fills a row must keep each total in step with bridator parts.
		''' New rows start with DBNull in every column except Sys_Identity, never zero, so sums
		''' over these columns must handle DBNull explicitly.
		''' </summary>
		Private Sub InitClass()

			'inizializzazione della variabile associata alla colonna 
			dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			' MaxLength limits a String column to that many characters. Assigning a longer
			' value raises an ArgumentException rather than cutting the value short, so FLAG
			' accepts one character and "AB" is refused. The limit is set before Columns.Add,
			' while no row exists to violate it. The Short, Long, Integer and Decimal columns
			' keep the default of -1, meaning no limit.
			dcFLAG.MaxLength = 1
			' Every column uses MappingType.Element, so WriteXml writes each value as a child
			' element named after the column. A column holding DBNull is left out of that
			' row's elements. Renaming a column therefore changes the element name, and XML
			' written before the rename no longer fills the renamed column when read back.
			Columns.Add(dcFLAG)

			'inizializzazione della variabile associata alla colonna 
			dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			' DatVar takes at most 6 characters and OraVar at most 4. The table checks only
			' the length, not the content, so any text of that length is stored as it is.
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)

			'inizializzazione della variabile associata alla colonna 
			dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)

			'inizializzazione della variabile associata alla colonna 
			dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			' FlagEdit, like the other one-character String flags here, accepts any single
			' character. The table itself enforces no list of allowed values.
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)

			'inizializzazione della variabile associata alla colonna 
			dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadre.MaxLength = 4
			' The "PK" entry in ExtendedProperties is only a marker for code that reads
			' ExtendedProperties; it does not make the column a key. The real key is the
			' constraint added at the end of InitClass. That constraint also covers
			' Sys_NumArc, which carries no "PK" entry, so code that gathers key columns from
			' this marker finds only ChiavePadre and ChiaveCustom. Adding "PK" a second time
			' to the same column throws, because ExtendedProperties rejects a duplicate key.
			' ChiavePadre takes at most 4 characters.
			dcChiavePadre.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadre)

			'inizializzazione della variabile associata alla colonna 
			dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			' ChiaveCustom takes at most 3 characters. Together with ChiavePadre (4) and
			' Sys_NumArc (3), a full key is at most 10 characters across bridator three parts.
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)

			'inizializzazione della variabile associata alla colonna 
			dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
			dcForzaQuadro.MaxLength = 1
			Columns.Add(dcForzaQuadro)

			'inizializzazione della variabile associata alla colonna 
			dcQuadroChiuso = New System.Data.DataColumn("QuadroChiuso", GetType(String), Nothing, System.Data.MappingType.Element)
			dcQuadroChiuso.MaxLength = 1
			Columns.Add(dcQuadroChiuso)

			'inizializzazione della variabile associata alla colonna 
			dcTipoIns = New System.Data.DataColumn("TipoIns", GetType(Short), Nothing, System.Data.MappingType.Element)
			' TipoIns is Short, so it holds -32,768 to 32,767. A numeric string such as "3" is
			' converted when assigned. A value of 40,000 or a non-numeric string fails instead
			' of being stored.
			Columns.Add(dcTipoIns)

			'inizializzazione della variabile associata alla colonna 
			dcProvenienzaISI = New System.Data.DataColumn("ProvenienzaISI", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcProvenienzaISI)

			'inizializzazione della variabile associata alla colonna 
			dcCalc_Q = New System.Data.DataColumn("Calc_Q", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCalc_Q)

			'inizializzazione della variabile associata alla colonna 
			dcCodSog = New System.Data.DataColumn("CodSog", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCodSog)

			'inizializzazione della variabile associata alla colonna 
			dcMagRicSts = New System.Data.DataColumn("MagRicSts", GetType(Long), Nothing, System.Data.MappingType.Element)
			' MagRicSts opens the run of Long amount columns. A Long holds whole numbers only,
			' so an amount with a fractional part cannot be stored exactly in any of these
			' columns. The few Decimal columns further down are the ones that keep fractions.
			Columns.Add(dcMagRicSts)

			'inizializzazione della variabile associata alla colonna 
			dcRicvprestIRAP = New System.Data.DataColumn("RicvprestIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRicvprestIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcVarRimLavIRAP = New System.Data.DataColumn("VarRimLavIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarRimLavIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcVarCorsoLavIRAP = New System.Data.DataColumn("VarCorsoLavIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarCorsoLavIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcIncrImmLavintIRAP = New System.Data.DataColumn("IncrImmLavintIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIncrImmLavintIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcAltriRicProvIRAP = New System.Data.DataColumn("AltriRicProvIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltriRicProvIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcTotCompPos = New System.Data.DataColumn("TotCompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotCompPos has no expression, so it does not change when RicvprestIRAP through
			' AltriRicProvIRAP change. Whatever updates those columns must set this one as
			' well.
			Columns.Add(dcTotCompPos)

			'inizializzazione della variabile associata alla colonna 
			dcCostMatPrimeIndIRAP = New System.Data.DataColumn("CostMatPrimeIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostMatPrimeIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcCostiServiziIndIRAP = New System.Data.DataColumn("CostiServiziIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiServiziIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcCosBeniTerziIndIRAP = New System.Data.DataColumn("CosBeniTerziIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosBeniTerziIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcAmmImmImmIndIRAP = New System.Data.DataColumn("AmmImmImmIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmImmImmIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcAmmImmMatIndIRAP = New System.Data.DataColumn("AmmImmMatIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmImmMatIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcVarMatPriIndIRAP = New System.Data.DataColumn("VarMatPriIndIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarMatPriIndIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcOneriDivGestIRAP = New System.Data.DataColumn("OneriDivGestIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcOneriDivGestIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcTotCompNeg = New System.Data.DataColumn("TotCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotCompNeg follows the same rule as TotCompPos. It is a stored value that does
			' not follow the cost columns above it, so any change to them needs a matching
			' write here.
			Columns.Add(dcTotCompNeg)

			'inizializzazione della variabile associata alla colonna 
			dcDisattivaRip = New System.Data.DataColumn("DisattivaRip", GetType(String), Nothing, System.Data.MappingType.Element)
			' DisattivaRip through DirittoCam are one-character String flags. Other flags in
			' this table, such as FlagIC66IS5, FlagEsonero, FlagIS35 and FlagImp5VarDim, are
			' Short. Each flag must be written and compared in bridator own column's type.
			dcDisattivaRip.MaxLength = 1
			Columns.Add(dcDisattivaRip)

			'inizializzazione della variabile associata alla colonna 
			dcImpConcessionaria = New System.Data.DataColumn("ImpConcessionaria", GetType(String), Nothing, System.Data.MappingType.Element)
			dcImpConcessionaria.MaxLength = 1
			Columns.Add(dcImpConcessionaria)

			'inizializzazione della variabile associata alla colonna 
			dcNoPresenta = New System.Data.DataColumn("NoPresenta", GetType(String), Nothing, System.Data.MappingType.Element)
			dcNoPresenta.MaxLength = 1
			Columns.Add(dcNoPresenta)

			'inizializzazione della variabile associata alla colonna 
			dcDirittoCam = New System.Data.DataColumn("DirittoCam", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDirittoCam.MaxLength = 1
			Columns.Add(dcDirittoCam)

			'inizializzazione della variabile associata alla colonna 
			dcIntAttiviProvAss = New System.Data.DataColumn("IntAttiviProvAss", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIntAttiviProvAss)

			'inizializzazione della variabile associata alla colonna 
			dcIntPassiviOnAss = New System.Data.DataColumn("IntPassiviOnAss", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIntPassiviOnAss)

			'inizializzazione della variabile associata alla colonna 
			dcMargineInt = New System.Data.DataColumn("MargineInt", GetType(Long), Nothing, System.Data.MappingType.Element)
			' MargineInt is a separate column from MargInt further down. A name lookup that
			' drops or adds a few letters reaches the other column instead of failing, so
			' column names have to be copied exactly.
			Columns.Add(dcMargineInt)

			'inizializzazione della variabile associata alla colonna 
			dcCommAttive = New System.Data.DataColumn("CommAttive", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCommAttive)

			'inizializzazione della variabile associata alla colonna 
			dcCommPassive = New System.Data.DataColumn("CommPassive", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCommPassive)

			'inizializzazione della variabile associata alla colonna 
			dcCommNette = New System.Data.DataColumn("CommNette", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCommNette)

			'inizializzazione della variabile associata alla colonna 
			dcDivProvSimili = New System.Data.DataColumn("DivProvSimili", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDivProvSimili)

			'inizializzazione della variabile associata alla colonna 
			dcRisAttNegoz = New System.Data.DataColumn("RisAttNegoz", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisAttNegoz)

			'inizializzazione della variabile associata alla colonna 
			dcRisAttCop = New System.Data.DataColumn("RisAttCop", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisAttCop)

			'inizializzazione della variabile associata alla colonna 
			dcUtCessCred = New System.Data.DataColumn("UtCessCred", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUtCessCred)

			'inizializzazione della variabile associata alla colonna 
			dcRisFairValue = New System.Data.DataColumn("RisFairValue", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisFairValue)

			'inizializzazione della variabile associata alla colonna 
			dcMargInt = New System.Data.DataColumn("MargInt", GetType(Long), Nothing, System.Data.MappingType.Element)
			' MargInt is distinct from MargineInt above. Both exist, so a slip between the two
			' names raises no error.
			Columns.Add(dcMargInt)

			'inizializzazione della variabile associata alla colonna 
			dcDividendi = New System.Data.DataColumn("Dividendi", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDividendi)

			'inizializzazione della variabile associata alla colonna 
			dcAmmBeniMatImm = New System.Data.DataColumn("AmmBeniMatImm", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmBeniMatImm)

			'inizializzazione della variabile associata alla colonna 
			dcAltreSpesAmm = New System.Data.DataColumn("AltreSpesAmm", GetType(Long), Nothing, System.Data.MappingType.Element)
			' AltreSpesAmm and AltreSpeseAmm further down are two different columns whose
			' names differ by one letter. A lookup with the wrong spelling silently uses the
			' other column.
			Columns.Add(dcAltreSpesAmm)

			'inizializzazione della variabile associata alla colonna 
			dcRettDeterCredc1 = New System.Data.DataColumn("RettDeterCredc1", GetType(Long), Nothing, System.Data.MappingType.Element)
			' RettDeterCredc1 and RettDeterCred below are independent columns. The table does
			' not tie one to the other.
			Columns.Add(dcRettDeterCredc1)

			'inizializzazione della variabile associata alla colonna 
			dcRettDeterCred = New System.Data.DataColumn("RettDeterCred", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRettDeterCred)

			'inizializzazione della variabile associata alla colonna 
			dcInteressiNetti = New System.Data.DataColumn("InteressiNetti", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcInteressiNetti)

			'inizializzazione della variabile associata alla colonna 
			dcRisCommProv = New System.Data.DataColumn("RisCommProv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisCommProv)

			'inizializzazione della variabile associata alla colonna 
			dcCostiProdBanc = New System.Data.DataColumn("CostiProdBanc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiProdBanc)

			'inizializzazione della variabile associata alla colonna 
			dcRisNettoRedisMon = New System.Data.DataColumn("RisNettoRedisMon", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisNettoRedisMon)

			'inizializzazione della variabile associata alla colonna 
			dcAmmimmmatImmBanc = New System.Data.DataColumn("AmmimmmatImmBanc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmimmmatImmBanc)

			'inizializzazione della variabile associata alla colonna 
			dcSpeseAmminist = New System.Data.DataColumn("SpeseAmminist", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeseAmminist)

			'inizializzazione della variabile associata alla colonna 
			dcRisConTecRamiDanni = New System.Data.DataColumn("RisConTecRamiDanni", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisConTecRamiDanni)

			'inizializzazione della variabile associata alla colonna 
			dcRisConTecRamiVita = New System.Data.DataColumn("RisConTecRamiVita", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRisConTecRamiVita)

			'inizializzazione della variabile associata alla colonna 
			dcAmmBeniStru = New System.Data.DataColumn("AmmBeniStru", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmBeniStru)

			'inizializzazione della variabile associata alla colonna 
			dcAltreSpeseAmm = New System.Data.DataColumn("AltreSpeseAmm", GetType(Long), Nothing, System.Data.MappingType.Element)
			' AltreSpeseAmm is not AltreSpesAmm above. Each keeps bridator own value.
			Columns.Add(dcAltreSpeseAmm)

			'inizializzazione della variabile associata alla colonna 
			dcDividendiAss = New System.Data.DataColumn("DividendiAss", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDividendiAss)

			'inizializzazione della variabile associata alla colonna 
			dcPerdDeterCred = New System.Data.DataColumn("PerdDeterCred", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcPerdDeterCred)

			'inizializzazione della variabile associata alla colonna 
			dcCostiart11c1lB = New System.Data.DataColumn("Costiart11c1lB", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiart11c1lB)

			'inizializzazione della variabile associata alla colonna 
			dcQuotaIntLeas = New System.Data.DataColumn("QuotaIntLeas", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcQuotaIntLeas)

			'inizializzazione della variabile associata alla colonna 
			dcSvalPerdCrediti = New System.Data.DataColumn("SvalPerdCrediti", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSvalPerdCrediti)

			'inizializzazione della variabile associata alla colonna 
			dcICI = New System.Data.DataColumn("ICI", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcICI)

			'inizializzazione della variabile associata alla colonna 
			dcAmmIndMarAvv = New System.Data.DataColumn("AmmIndMarAvv", GetType(Long), Nothing, System.Data.MappingType.Element)
			' AmmIndMarAvv and AmmMarchiAvv further down are separate columns with similar
			' names. Neither is derived from the other inside the table.
			Columns.Add(dcAmmIndMarAvv)

			'inizializzazione della variabile associata alla colonna 
			dcInteressiPassInd = New System.Data.DataColumn("InteressiPassInd", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcInteressiPassInd)

			'inizializzazione della variabile associata alla colonna 
			dcVarAumIASIFRSc1 = New System.Data.DataColumn("VarAumIASIFRSc1", GetType(Long), Nothing, System.Data.MappingType.Element)
			' VarAumIASIFRSc1 and VarAumIASIFRS are stored side by side as separate values.
			' Changing one leaves the other as it was.
			Columns.Add(dcVarAumIASIFRSc1)

			'inizializzazione della variabile associata alla colonna 
			dcVarAumIASIFRS = New System.Data.DataColumn("VarAumIASIFRS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarAumIASIFRS)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarAum1 = New System.Data.DataColumn("NumGGItaVarAum1", GetType(Short), Nothing, System.Data.MappingType.Element)
			' NumGGItaVarAum1 to 3 and NumGGEstVarAum1 to 3 are Short, so each holds at most
			' 32,767. The columns ending in 1, 2 and 3 from here to DedTrasferteVarAum3 form
			' three parallel sets. The table keeps every member of a set as an unrelated
			' value, so adding a fourth set means adding each of bridator columns by hand.
			Columns.Add(dcNumGGItaVarAum1)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarAum2 = New System.Data.DataColumn("NumGGItaVarAum2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGItaVarAum2)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarAum3 = New System.Data.DataColumn("NumGGItaVarAum3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGItaVarAum3)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarAum1 = New System.Data.DataColumn("NumGGEstVarAum1", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarAum1)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarAum2 = New System.Data.DataColumn("NumGGEstVarAum2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarAum2)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarAum3 = New System.Data.DataColumn("NumGGEstVarAum3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarAum3)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarAum1 = New System.Data.DataColumn("SpeTrasCorrVarAum1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarAum1)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarAum2 = New System.Data.DataColumn("SpeTrasCorrVarAum2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarAum2)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarAum3 = New System.Data.DataColumn("SpeTrasCorrVarAum3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarAum3)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarAum1 = New System.Data.DataColumn("TotCostiTrasVarAum1", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotCostiTrasVarAum1 to 3 are stored, not computed from the expense columns of
			' the same number. Each must be written together with bridator inputs.
			Columns.Add(dcTotCostiTrasVarAum1)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarAum2 = New System.Data.DataColumn("TotCostiTrasVarAum2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotCostiTrasVarAum2)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarAum3 = New System.Data.DataColumn("TotCostiTrasVarAum3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotCostiTrasVarAum3)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarAum1 = New System.Data.DataColumn("DedTrasferteVarAum1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarAum1)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarAum2 = New System.Data.DataColumn("DedTrasferteVarAum2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarAum2)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarAum3 = New System.Data.DataColumn("DedTrasferteVarAum3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarAum3)

			'inizializzazione della variabile associata alla colonna 
			dcDed99AumAutot = New System.Data.DataColumn("Ded99AumAutot", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDed99AumAutot)

			'inizializzazione della variabile associata alla colonna 
			dcDed99AumDiv = New System.Data.DataColumn("Ded99AumDiv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDed99AumDiv)

			'inizializzazione della variabile associata alla colonna 
			dcCod1AltVarAum = New System.Data.DataColumn("Cod1AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			' Each Cod…AltVarAum column holds at most 2 characters and sits before the amount
			' column of the same number. The pairing exists only in the names and positions. A
			' code can be stored without bridator amount, and an amount without bridator code.
			dcCod1AltVarAum.MaxLength = 2
			Columns.Add(dcCod1AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp1AltVarAum = New System.Data.DataColumn("Imp1AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp1AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod2AltVarAum = New System.Data.DataColumn("Cod2AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod2AltVarAum.MaxLength = 2
			' After Cod2AltVarAum comes AltVarAumISA, not an Imp2AltVarAum column. Code that
			' builds amount names as "Imp" & n & "AltVarAum" finds no column for 2.
			Columns.Add(dcCod2AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcAltVarAumISA = New System.Data.DataColumn("AltVarAumISA", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltVarAumISA)

			'inizializzazione della variabile associata alla colonna 
			dcCod3AltVarAum = New System.Data.DataColumn("Cod3AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod3AltVarAum.MaxLength = 2
			' After Cod3AltVarAum the amount column is AltVarAumAdStudi. Number 3 therefore
			' breaks the Imp naming pattern, just as number 2 does.
			Columns.Add(dcCod3AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcAltVarAumAdStudi = New System.Data.DataColumn("AltVarAumAdStudi", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltVarAumAdStudi)

			'inizializzazione della variabile associata alla colonna 
			dcCod4AltVarAum = New System.Data.DataColumn("Cod4AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod4AltVarAum.MaxLength = 2
			' The Aum codes run 1 to 6, then 11 to 14, then 99. A loop from 1 to 14 asks for
			' columns that do not exist at 7 to 10.
			Columns.Add(dcCod4AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp4AltVarAum = New System.Data.DataColumn("Imp4AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp4AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod5AltVarAum = New System.Data.DataColumn("Cod5AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod5AltVarAum.MaxLength = 2
			Columns.Add(dcCod5AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp5AltVarAum = New System.Data.DataColumn("Imp5AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp5AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod6AltVarAum = New System.Data.DataColumn("Cod6AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod6AltVarAum.MaxLength = 2
			Columns.Add(dcCod6AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp6AltVarAum = New System.Data.DataColumn("Imp6AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp6AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod11AltVarAum = New System.Data.DataColumn("Cod11AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod11AltVarAum.MaxLength = 2
			Columns.Add(dcCod11AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp11AltVarAum = New System.Data.DataColumn("Imp11AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp11AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod12AltVarAum = New System.Data.DataColumn("Cod12AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod12AltVarAum.MaxLength = 2
			Columns.Add(dcCod12AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp12AltVarAum = New System.Data.DataColumn("Imp12AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp12AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod13AltVarAum = New System.Data.DataColumn("Cod13AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod13AltVarAum.MaxLength = 2
			Columns.Add(dcCod13AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp13AltVarAum = New System.Data.DataColumn("Imp13AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp13AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod14AltVarAum = New System.Data.DataColumn("Cod14AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod14AltVarAum.MaxLength = 2
			Columns.Add(dcCod14AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcImp14AltVarAum = New System.Data.DataColumn("Imp14AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp14AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcCod99AltVarAum = New System.Data.DataColumn("Cod99AltVarAum", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod99AltVarAum.MaxLength = 2
			' Cod99AltVarAum is followed by AltVarAumDivSucc rather than an Imp99AltVarAum
			' column.
			Columns.Add(dcCod99AltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcAltVarAumDivSucc = New System.Data.DataColumn("AltVarAumDivSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltVarAumDivSucc)

			'inizializzazione della variabile associata alla colonna 
			dcAltVarAum = New System.Data.DataColumn("AltVarAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			' AltVarAum and TotVarAumento are plain stored values. The table keeps no sum of
			' the Imp columns above, so they must be updated alongside them.
			Columns.Add(dcAltVarAum)

			'inizializzazione della variabile associata alla colonna 
			dcTotVarAumento = New System.Data.DataColumn("TotVarAumento", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotVarAumento)

			'inizializzazione della variabile associata alla colonna 
			dcUtilFndRiscOnDed = New System.Data.DataColumn("UtilFndRiscOnDed", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUtilFndRiscOnDed)

			'inizializzazione della variabile associata alla colonna 
			dcAmmMarchiAvv = New System.Data.DataColumn("AmmMarchiAvv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmMarchiAvv)

			'inizializzazione della variabile associata alla colonna 
			dcVarDimIASIFRSDiv = New System.Data.DataColumn("VarDimIASIFRSDiv", GetType(Long), Nothing, System.Data.MappingType.Element)
			' VarDimIASIFRSDiv, VarDimIASIFRSc1, VarDimIASIFRSc2 and VarDimIASIFRS are four
			' independent columns. None of them is computed from the others.
			Columns.Add(dcVarDimIASIFRSDiv)

			'inizializzazione della variabile associata alla colonna 
			dcVarDimIASIFRSc1 = New System.Data.DataColumn("VarDimIASIFRSc1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarDimIASIFRSc1)

			'inizializzazione della variabile associata alla colonna 
			dcVarDimIASIFRSc2 = New System.Data.DataColumn("VarDimIASIFRSc2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarDimIASIFRSc2)

			'inizializzazione della variabile associata alla colonna 
			dcVarDimIASIFRS = New System.Data.DataColumn("VarDimIASIFRS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarDimIASIFRS)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarDim1 = New System.Data.DataColumn("NumGGItaVarDim1", GetType(Short), Nothing, System.Data.MappingType.Element)
			' The Dim block repeats the three numbered sets of the Aum block with the same
			' types: Short counts capped at 32,767 and Long amounts. It is kept separately, so
			' a change to one block's layout is not reflected in the other.
			Columns.Add(dcNumGGItaVarDim1)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarDim2 = New System.Data.DataColumn("NumGGItaVarDim2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGItaVarDim2)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGItaVarDim3 = New System.Data.DataColumn("NumGGItaVarDim3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGItaVarDim3)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarDim1 = New System.Data.DataColumn("NumGGEstVarDim1", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarDim1)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarDim2 = New System.Data.DataColumn("NumGGEstVarDim2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarDim2)

			'inizializzazione della variabile associata alla colonna 
			dcNumGGEstVarDim3 = New System.Data.DataColumn("NumGGEstVarDim3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumGGEstVarDim3)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarDim1 = New System.Data.DataColumn("SpeTrasCorrVarDim1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarDim1)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarDim2 = New System.Data.DataColumn("SpeTrasCorrVarDim2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarDim2)

			'inizializzazione della variabile associata alla colonna 
			dcSpeTrasCorrVarDim3 = New System.Data.DataColumn("SpeTrasCorrVarDim3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSpeTrasCorrVarDim3)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarDim1 = New System.Data.DataColumn("TotCostiTrasVarDim1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotCostiTrasVarDim1)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarDim2 = New System.Data.DataColumn("TotCostiTrasVarDim2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotCostiTrasVarDim2)

			'inizializzazione della variabile associata alla colonna 
			dcTotCostiTrasVarDim3 = New System.Data.DataColumn("TotCostiTrasVarDim3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotCostiTrasVarDim3)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarDim1 = New System.Data.DataColumn("DedTrasferteVarDim1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarDim1)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarDim2 = New System.Data.DataColumn("DedTrasferteVarDim2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarDim2)

			'inizializzazione della variabile associata alla colonna 
			dcDedTrasferteVarDim3 = New System.Data.DataColumn("DedTrasferteVarDim3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedTrasferteVarDim3)

			'inizializzazione della variabile associata alla colonna 
			dcCod2AltVarDim = New System.Data.DataColumn("Cod2AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod2AltVarDim.MaxLength = 2
			' The Dim codes run from 2 to 19 and then 99, each holding at most 2 characters
			' and followed by the Imp column of the same number. A loop starting at 1 asks for
			' a column that does not exist.
			Columns.Add(dcCod2AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp2AltVarDim = New System.Data.DataColumn("Imp2AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp2AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod3AltVarDim = New System.Data.DataColumn("Cod3AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod3AltVarDim.MaxLength = 2
			Columns.Add(dcCod3AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp3AltVarDim = New System.Data.DataColumn("Imp3AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp3AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod4AltVarDim = New System.Data.DataColumn("Cod4AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod4AltVarDim.MaxLength = 2
			Columns.Add(dcCod4AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp4AltVarDim = New System.Data.DataColumn("Imp4AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp4AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod5AltVarDim = New System.Data.DataColumn("Cod5AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod5AltVarDim.MaxLength = 2
			Columns.Add(dcCod5AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcFlagImp5VarDim = New System.Data.DataColumn("FlagImp5VarDim", GetType(Short), Nothing, System.Data.MappingType.Element)
			' FlagImp5VarDim is a Short placed between Cod5AltVarDim and Imp5AltVarDim. It is
			' the only flag inside the code and amount pairs, so positions from here on cannot
			' be worked out as alternating code and amount columns.
			Columns.Add(dcFlagImp5VarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp5AltVarDim = New System.Data.DataColumn("Imp5AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp5AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod6AltVarDim = New System.Data.DataColumn("Cod6AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod6AltVarDim.MaxLength = 2
			Columns.Add(dcCod6AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp6AltVarDim = New System.Data.DataColumn("Imp6AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp6AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod7AltVarDim = New System.Data.DataColumn("Cod7AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod7AltVarDim.MaxLength = 2
			Columns.Add(dcCod7AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp7AltVarDim = New System.Data.DataColumn("Imp7AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp7AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod8AltVarDim = New System.Data.DataColumn("Cod8AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod8AltVarDim.MaxLength = 2
			Columns.Add(dcCod8AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp8AltVarDim = New System.Data.DataColumn("Imp8AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp8AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod9AltVarDim = New System.Data.DataColumn("Cod9AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod9AltVarDim.MaxLength = 2
			Columns.Add(dcCod9AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp9AltVarDim = New System.Data.DataColumn("Imp9AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp9AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod10AltVarDim = New System.Data.DataColumn("Cod10AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod10AltVarDim.MaxLength = 2
			Columns.Add(dcCod10AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp10AltVarDim = New System.Data.DataColumn("Imp10AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp10AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod11AltVarDim = New System.Data.DataColumn("Cod11AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod11AltVarDim.MaxLength = 2
			Columns.Add(dcCod11AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp11AltVarDim = New System.Data.DataColumn("Imp11AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp11AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod12AltVarDim = New System.Data.DataColumn("Cod12AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod12AltVarDim.MaxLength = 2
			Columns.Add(dcCod12AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp12AltVarDim = New System.Data.DataColumn("Imp12AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp12AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod13AltVarDim = New System.Data.DataColumn("Cod13AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod13AltVarDim.MaxLength = 2
			Columns.Add(dcCod13AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp13AltVarDim = New System.Data.DataColumn("Imp13AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp13AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod14AltVarDim = New System.Data.DataColumn("Cod14AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod14AltVarDim.MaxLength = 2
			Columns.Add(dcCod14AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp14AltVarDim = New System.Data.DataColumn("Imp14AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp14AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod15AltVarDim = New System.Data.DataColumn("Cod15AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod15AltVarDim.MaxLength = 2
			Columns.Add(dcCod15AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp15AltVarDim = New System.Data.DataColumn("Imp15AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp15AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod16AltVarDim = New System.Data.DataColumn("Cod16AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod16AltVarDim.MaxLength = 2
			Columns.Add(dcCod16AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp16AltVarDim = New System.Data.DataColumn("Imp16AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp16AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod17AltVarDim = New System.Data.DataColumn("Cod17AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod17AltVarDim.MaxLength = 2
			Columns.Add(dcCod17AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp17AltVarDim = New System.Data.DataColumn("Imp17AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp17AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod18AltVarDim = New System.Data.DataColumn("Cod18AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod18AltVarDim.MaxLength = 2
			Columns.Add(dcCod18AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp18AltVarDim = New System.Data.DataColumn("Imp18AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp18AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod19AltVarDim = New System.Data.DataColumn("Cod19AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod19AltVarDim.MaxLength = 2
			Columns.Add(dcCod19AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcImp19AltVarDim = New System.Data.DataColumn("Imp19AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImp19AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcCod99AltVarDim = New System.Data.DataColumn("Cod99AltVarDim", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCod99AltVarDim.MaxLength = 2
			' Cod99AltVarDim has no Imp99AltVarDim partner. The next column is VarDivSucc.
			Columns.Add(dcCod99AltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcVarDivSucc = New System.Data.DataColumn("VarDivSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcVarDivSucc)

			'inizializzazione della variabile associata alla colonna 
			dcAltVarDim = New System.Data.DataColumn("AltVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcTotVarDim = New System.Data.DataColumn("TotVarDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			' AltVarDim and TotVarDim are stored values. The table does not add up the Dim
			' amounts above, so they must be rewritten whenever those amounts change.
			Columns.Add(dcTotVarDim)

			'inizializzazione della variabile associata alla colonna 
			dcReddimpDetforf = New System.Data.DataColumn("ReddimpDetforf", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcReddimpDetforf)

			'inizializzazione della variabile associata alla colonna 
			dcRetCompAltSomme = New System.Data.DataColumn("RetCompAltSomme", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRetCompAltSomme)

			'inizializzazione della variabile associata alla colonna 
			dcIntPassivi = New System.Data.DataColumn("IntPassivi", GetType(Long), Nothing, System.Data.MappingType.Element)
			' IntPassivi is separate from IntPassiviOnAss further up. The two names differ
			' only in their endings, and each holds bridator own value.
			Columns.Add(dcIntPassivi)

			'inizializzazione della variabile associata alla colonna 
			dcValProdArti = New System.Data.DataColumn("ValProdArti", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdArti)

			'inizializzazione della variabile associata alla colonna 
			dcRetredAltriComp = New System.Data.DataColumn("RetredAltriComp", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRetredAltriComp)

			'inizializzazione della variabile associata alla colonna 
			dcValProdLorda = New System.Data.DataColumn("ValProdLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdLorda)

			'inizializzazione della variabile associata alla colonna 
			dcValProdEstero = New System.Data.DataColumn("ValProdEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdEstero)

			'inizializzazione della variabile associata alla colonna 
			dcTotValProduzione = New System.Data.DataColumn("TotValProduzione", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotValProduzione is stored, not computed. ValProdLorda and ValProdEstero above
			' can change without it changing.
			Columns.Add(dcTotValProduzione)

			'inizializzazione della variabile associata alla colonna 
			dcDedArt11C1LettA = New System.Data.DataColumn("DedArt11C1LettA", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedArt11C1LettA)

			'inizializzazione della variabile associata alla colonna 
			dcDedArt11c_4Bis = New System.Data.DataColumn("DedArt11c_4Bis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedArt11c_4Bis)

			'inizializzazione della variabile associata alla colonna 
			dcDedCosResPersDip = New System.Data.DataColumn("DedCosResPersDip", GetType(Long), Nothing, System.Data.MappingType.Element)
			' DedCosResPersDip and DedCosRes further down are different columns. Neither one
			' feeds the other inside the table.
			Columns.Add(dcDedCosResPersDip)

			'inizializzazione della variabile associata alla colonna 
			dcDeduzRicercatori = New System.Data.DataColumn("DeduzRicercatori", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDeduzRicercatori)

			'inizializzazione della variabile associata alla colonna 
			dcDedCoopSociali = New System.Data.DataColumn("DedCoopSociali", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCoopSociali)

			'inizializzazione della variabile associata alla colonna 
			dcValProdEsSIIQSIINQ = New System.Data.DataColumn("ValProdEsSIIQSIINQ", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdEsSIIQSIINQ)

			'inizializzazione della variabile associata alla colonna 
			dcDedArt15c4DL185 = New System.Data.DataColumn("DedArt15c4DL185", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedArt15c4DL185)

			'inizializzazione della variabile associata alla colonna 
			dcDedContrCons = New System.Data.DataColumn("DedContrCons", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedContrCons)

			'inizializzazione della variabile associata alla colonna 
			dcFlagIC66IS5 = New System.Data.DataColumn("FlagIC66IS5", GetType(Short), Nothing, System.Data.MappingType.Element)
			' FlagIC66IS5 and GiorniIC66IS5 are Short, so each holds at most 32,767.
			Columns.Add(dcFlagIC66IS5)

			'inizializzazione della variabile associata alla colonna 
			dcGiorniIC66IS5 = New System.Data.DataColumn("GiorniIC66IS5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcGiorniIC66IS5)

			'inizializzazione della variabile associata alla colonna 
			dcUltDeduzione = New System.Data.DataColumn("UltDeduzione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUltDeduzione)

			'inizializzazione della variabile associata alla colonna 
			dcUltDedEsclGEIE = New System.Data.DataColumn("UltDedEsclGEIE", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUltDedEsclGEIE)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNettaGEIE = New System.Data.DataColumn("ValProdNettaGEIE", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNettaGEIE)

			'inizializzazione della variabile associata alla colonna 
			dcValoreProdNetta = New System.Data.DataColumn("ValoreProdNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
			' ValoreProdNetta, ValProdNetta further down, and ValProdNettaGEIE,
			' ValProdNettaCI2012, ValProdNettaPrec and ValProdNettaCorr are all separate
			' columns. A lookup must use the exact name, because a near miss can still land on
			' an existing column.
			Columns.Add(dcValoreProdNetta)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNettaCI2012 = New System.Data.DataColumn("ValProdNettaCI2012", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNettaCI2012)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNettaPrec = New System.Data.DataColumn("ValProdNettaPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNettaPrec)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNettaCorr = New System.Data.DataColumn("ValProdNettaCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNettaCorr)

			'inizializzazione della variabile associata alla colonna 
			dcCostiPrecBis = New System.Data.DataColumn("CostiPrecBis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiPrecBis)

			'inizializzazione della variabile associata alla colonna 
			dcCostiLavAssPrec = New System.Data.DataColumn("CostiLavAssPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiLavAssPrec)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettPrec1 = New System.Data.DataColumn("DedSpettPrec1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettPrec1)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettCorr1 = New System.Data.DataColumn("DedSpettCorr1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettCorr1)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettPrec6 = New System.Data.DataColumn("DedSpettPrec6", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettPrec6)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettCorr6 = New System.Data.DataColumn("DedSpettCorr6", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettCorr6)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpetPrec_IncOc = New System.Data.DataColumn("DedSpetPrec_IncOc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpetPrec_IncOc)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettPrec8 = New System.Data.DataColumn("DedSpettPrec8", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettPrec8)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettCorr8 = New System.Data.DataColumn("DedSpettCorr8", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettCorr8)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettPrec7 = New System.Data.DataColumn("DedSpettPrec7", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettPrec7)

			'inizializzazione della variabile associata alla colonna 
			dcDedSpettCorr7 = New System.Data.DataColumn("DedSpettCorr7", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedSpettCorr7)

			'inizializzazione della variabile associata alla colonna 
			dcCostiLavAssPrecBis = New System.Data.DataColumn("CostiLavAssPrecBis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiLavAssPrecBis)

			'inizializzazione della variabile associata alla colonna 
			dcCostiLavAssCorrBis = New System.Data.DataColumn("CostiLavAssCorrBis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiLavAssCorrBis)

			'inizializzazione della variabile associata alla colonna 
			dcOneriFinPrecBis = New System.Data.DataColumn("OneriFinPrecBis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcOneriFinPrecBis)

			'inizializzazione della variabile associata alla colonna 
			dcOneriFinPrec = New System.Data.DataColumn("OneriFinPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcOneriFinPrec)

			'inizializzazione della variabile associata alla colonna 
			dcQuoCostEsPrec = New System.Data.DataColumn("QuoCostEsPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			' QuoCostEsPrec and QuoCostEsCorr are Decimal, unlike the Long amounts around
			' them, so they keep fractional digits. For example, 0.75 stays 0.75 here but
			' cannot be held in a Long column. The table sets no precision or scale on Decimal
			' columns.
			Columns.Add(dcQuoCostEsPrec)

			'inizializzazione della variabile associata alla colonna 
			dcQuoCostEsCorr = New System.Data.DataColumn("QuoCostEsCorr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcQuoCostEsCorr)

			'inizializzazione della variabile associata alla colonna 
			dcIRAPDovCorr = New System.Data.DataColumn("IRAPDovCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIRAPDovCorr)

			'inizializzazione della variabile associata alla colonna 
			dcAccVerLordo_Flag = New System.Data.DataColumn("AccVerLordo_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
			' AccVerLordo_Flag is a Short kept in bridator own column beside the Long AccVerLordo.
			' Setting one never changes the other.
			Columns.Add(dcAccVerLordo_Flag)

			'inizializzazione della variabile associata alla colonna 
			dcAccVerLordo = New System.Data.DataColumn("AccVerLordo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAccVerLordo)

			'inizializzazione della variabile associata alla colonna 
			dcDovutoIrapIRPrec = New System.Data.DataColumn("DovutoIrapIRPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDovutoIrapIRPrec)

			'inizializzazione della variabile associata alla colonna 
			dcSaldoIrapPrec = New System.Data.DataColumn("SaldoIrapPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSaldoIrapPrec)

			'inizializzazione della variabile associata alla colonna 
			dcSalIRAPRavv = New System.Data.DataColumn("SalIRAPRavv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSalIRAPRavv)

			'inizializzazione della variabile associata alla colonna 
			dcAccVerRavv = New System.Data.DataColumn("AccVerRavv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAccVerRavv)

			'inizializzazione della variabile associata alla colonna 
			dcOpzDedIRAP = New System.Data.DataColumn("OpzDedIRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
			' OpzDedIRAP and RipContrAssi are Short option columns. Like all the others, they
			' accept any value from -32,768 to 32,767, because the table declares no allowed
			' list.
			Columns.Add(dcOpzDedIRAP)

			'inizializzazione della variabile associata alla colonna 
			dcDedCod12 = New System.Data.DataColumn("DedCod12", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCod12)

			'inizializzazione della variabile associata alla colonna 
			dcDedCod33 = New System.Data.DataColumn("DedCod33", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCod33)

			'inizializzazione della variabile associata alla colonna 
			dcRipContrAssi = New System.Data.DataColumn("RipContrAssi", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRipContrAssi)

			'inizializzazione della variabile associata alla colonna 
			dcIS1c2 = New System.Data.DataColumn("IS1c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS1c2)

			'inizializzazione della variabile associata alla colonna 
			dcIS4DiCuiAdd = New System.Data.DataColumn("IS4DiCuiAdd", GetType(Long), Nothing, System.Data.MappingType.Element)
			' IS4DiCuiAdd and IS4DiCui further down are different columns. So are IS5Posit and
			' IS5Pos, so each pair must be named exactly.
			Columns.Add(dcIS4DiCuiAdd)

			'inizializzazione della variabile associata alla colonna 
			dcIS4c3 = New System.Data.DataColumn("IS4c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS4c3)

			'inizializzazione della variabile associata alla colonna 
			dcIS5Posit = New System.Data.DataColumn("IS5Posit", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS5Posit)

			'inizializzazione della variabile associata alla colonna 
			dcIS5c2 = New System.Data.DataColumn("IS5c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS5c2)

			'inizializzazione della variabile associata alla colonna 
			dcLavStag = New System.Data.DataColumn("LavStag", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcLavStag)

			'inizializzazione della variabile associata alla colonna 
			dcDedCosRes = New System.Data.DataColumn("DedCosRes", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCosRes)

			'inizializzazione della variabile associata alla colonna 
			dcIS8 = New System.Data.DataColumn("IS8", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS8)

			'inizializzazione della variabile associata alla colonna 
			dcIS9 = New System.Data.DataColumn("IS9", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS9)

			'inizializzazione della variabile associata alla colonna 
			dcTotDedCI = New System.Data.DataColumn("TotDedCI", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotDedCI is a stored total. The IS columns around it can change without it
			' changing.
			Columns.Add(dcTotDedCI)

			'inizializzazione della variabile associata alla colonna 
			dcIS10 = New System.Data.DataColumn("IS10", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS10)

			'inizializzazione della variabile associata alla colonna 
			dcIS11c1 = New System.Data.DataColumn("IS11c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS11c1)

			'inizializzazione della variabile associata alla colonna 
			dcIS11c2 = New System.Data.DataColumn("IS11c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS11c2)

			'inizializzazione della variabile associata alla colonna 
			dcIS13c1 = New System.Data.DataColumn("IS13c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS13c1)

			'inizializzazione della variabile associata alla colonna 
			dcIS13c2 = New System.Data.DataColumn("IS13c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS13c2)

			'inizializzazione della variabile associata alla colonna 
			dcIS14c1 = New System.Data.DataColumn("IS14c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS14c1)

			'inizializzazione della variabile associata alla colonna 
			dcIS14c2 = New System.Data.DataColumn("IS14c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS14c2)

			'inizializzazione della variabile associata alla colonna 
			dcISIICasPar = New System.Data.DataColumn("ISIICasPar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcISIICasPar.MaxLength = 1
			' ISIICasPar is a one-character String flag among Long amounts. Reading it as a
			' number fails.
			Columns.Add(dcISIICasPar)

			'inizializzazione della variabile associata alla colonna 
			dcIS15c1 = New System.Data.DataColumn("IS15c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS15c1)

			'inizializzazione della variabile associata alla colonna 
			dcIS15c2 = New System.Data.DataColumn("IS15c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS15c2)

			'inizializzazione della variabile associata alla colonna 
			dcIS16 = New System.Data.DataColumn("IS16", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS16)

			'inizializzazione della variabile associata alla colonna 
			dcIS17DaContab = New System.Data.DataColumn("IS17DaContab", GetType(Long), Nothing, System.Data.MappingType.Element)
			' IS17DaContab and IS17 are kept apart, and so are IS18DaContab and IS18. Writing
			' one of a pair leaves the other untouched.
			Columns.Add(dcIS17DaContab)

			'inizializzazione della variabile associata alla colonna 
			dcIS17 = New System.Data.DataColumn("IS17", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS17)

			'inizializzazione della variabile associata alla colonna 
			dcIS18DaContab = New System.Data.DataColumn("IS18DaContab", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS18DaContab)

			'inizializzazione della variabile associata alla colonna 
			dcIS18 = New System.Data.DataColumn("IS18", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS18)

			'inizializzazione della variabile associata alla colonna 
			dcIS19calc = New System.Data.DataColumn("IS19calc", GetType(Short), Nothing, System.Data.MappingType.Element)
			' IS19calc is Short while IS19 is Long. They are separate values with separate
			' ranges.
			Columns.Add(dcIS19calc)

			'inizializzazione della variabile associata alla colonna 
			dcIS19 = New System.Data.DataColumn("IS19", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS19)

			'inizializzazione della variabile associata alla colonna 
			dcFlagEsonero = New System.Data.DataColumn("FlagEsonero", GetType(Short), Nothing, System.Data.MappingType.Element)
			' FlagEsonero is Short, while Esonero below and Esonero_Rid further down are
			' one-character Strings. Each must be compared in bridator own type.
			Columns.Add(dcFlagEsonero)

			'inizializzazione della variabile associata alla colonna 
			dcEsonero = New System.Data.DataColumn("Esonero", GetType(String), Nothing, System.Data.MappingType.Element)
			dcEsonero.MaxLength = 1
			Columns.Add(dcEsonero)

			'inizializzazione della variabile associata alla colonna 
			dcIS20 = New System.Data.DataColumn("IS20", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS20)

			'inizializzazione della variabile associata alla colonna 
			dcIS20Imposte = New System.Data.DataColumn("IS20Imposte", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS20Imposte)

			'inizializzazione della variabile associata alla colonna 
			dcIS29 = New System.Data.DataColumn("IS29", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS29)

			'inizializzazione della variabile associata alla colonna 
			dcIS30 = New System.Data.DataColumn("IS30", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS30)

			'inizializzazione della variabile associata alla colonna 
			dcIS31 = New System.Data.DataColumn("IS31", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS31)

			'inizializzazione della variabile associata alla colonna 
			dcAltRegImposta = New System.Data.DataColumn("AltRegImposta", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltRegImposta)

			'inizializzazione della variabile associata alla colonna 
			dcAltRegTotImpo = New System.Data.DataColumn("AltRegTotImpo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltRegTotImpo)

			'inizializzazione della variabile associata alla colonna 
			dcAltRegAccoRid = New System.Data.DataColumn("AltRegAccoRid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltRegAccoRid)

			'inizializzazione della variabile associata alla colonna 
			dcOpzIrapBil = New System.Data.DataColumn("OpzIrapBil", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOpzIrapBil.MaxLength = 1
			Columns.Add(dcOpzIrapBil)

			'inizializzazione della variabile associata alla colonna 
			dcFlagOpzArt5bis = New System.Data.DataColumn("FlagOpzArt5bis", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFlagOpzArt5bis.MaxLength = 1
			Columns.Add(dcFlagOpzArt5bis)

			'inizializzazione della variabile associata alla colonna 
			dcAnnoOpzArt5bis = New System.Data.DataColumn("AnnoOpzArt5bis", GetType(Short), Nothing, System.Data.MappingType.Element)
			' AnnoOpzArt5bis is Short, while Anno further down is a String of up to 4
			' characters. The same-looking values have to be converted before they are
			' compared.
			Columns.Add(dcAnnoOpzArt5bis)

			'inizializzazione della variabile associata alla colonna 
			dcFlagIS35 = New System.Data.DataColumn("FlagIS35", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcFlagIS35)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Sez1 = New System.Data.DataColumn("IS35Sez1", GetType(Short), Nothing, System.Data.MappingType.Element)
			' IS35Sez1 to 5 (Short) alternate with IS35Cod1 to 5 (String, up to 6 characters)
			' in five pairs. Only the number in each name links a Sez value to bridator Cod value.
			Columns.Add(dcIS35Sez1)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Cod1 = New System.Data.DataColumn("IS35Cod1", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS35Cod1.MaxLength = 6
			Columns.Add(dcIS35Cod1)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Sez2 = New System.Data.DataColumn("IS35Sez2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS35Sez2)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Cod2 = New System.Data.DataColumn("IS35Cod2", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS35Cod2.MaxLength = 6
			Columns.Add(dcIS35Cod2)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Sez3 = New System.Data.DataColumn("IS35Sez3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS35Sez3)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Cod3 = New System.Data.DataColumn("IS35Cod3", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS35Cod3.MaxLength = 6
			Columns.Add(dcIS35Cod3)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Sez4 = New System.Data.DataColumn("IS35Sez4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS35Sez4)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Cod4 = New System.Data.DataColumn("IS35Cod4", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS35Cod4.MaxLength = 6
			Columns.Add(dcIS35Cod4)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Sez5 = New System.Data.DataColumn("IS35Sez5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS35Sez5)

			'inizializzazione della variabile associata alla colonna 
			dcIS35Cod5 = New System.Data.DataColumn("IS35Cod5", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS35Cod5.MaxLength = 6
			Columns.Add(dcIS35Cod5)

			'inizializzazione della variabile associata alla colonna 
			dcIS38Tot = New System.Data.DataColumn("IS38Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
			' IS38Tot is a stored total. Nothing in the table keeps it equal to the sum of any
			' other columns.
			Columns.Add(dcIS38Tot)

			'inizializzazione della variabile associata alla colonna 
			dcQuotaGeieIS = New System.Data.DataColumn("QuotaGeieIS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcQuotaGeieIS)

			'inizializzazione della variabile associata alla colonna 
			dcUltDedGEIEIS = New System.Data.DataColumn("UltDedGEIEIS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUltDedGEIEIS)

			'inizializzazione della variabile associata alla colonna 
			dcTotAgAccZFU = New System.Data.DataColumn("TotAgAccZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotAgAccZFU)

			'inizializzazione della variabile associata alla colonna 
			dcTotAgevZFU = New System.Data.DataColumn("TotAgevZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotAgevZFU)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceIV = New System.Data.DataColumn("CreAceIV", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceIV)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceIII = New System.Data.DataColumn("CreAceIII", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceIII)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceII = New System.Data.DataColumn("CreAceII", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceII)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceI = New System.Data.DataColumn("CreAceI", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceI)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceCorr = New System.Data.DataColumn("CreAceCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceCorr)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIVPeriodo = New System.Data.DataColumn("CreResIVPeriodo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIVPeriodo)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIIIPeriodo = New System.Data.DataColumn("CreResIIIPeriodo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIIIPeriodo)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIIPeriodo = New System.Data.DataColumn("CreResIIPeriodo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIIPeriodo)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIPeriodo = New System.Data.DataColumn("CreResIPeriodo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIPeriodo)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIV = New System.Data.DataColumn("CreResIV", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIV)

			'inizializzazione della variabile associata alla colonna 
			dcCreResIII = New System.Data.DataColumn("CreResIII", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResIII)

			'inizializzazione della variabile associata alla colonna 
			dcCreResII = New System.Data.DataColumn("CreResII", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResII)

			'inizializzazione della variabile associata alla colonna 
			dcResPrecDichIS = New System.Data.DataColumn("ResPrecDichIS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcResPrecDichIS)

			'inizializzazione della variabile associata alla colonna 
			dcResPresDichIS = New System.Data.DataColumn("ResPresDichIS", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcResPresDichIS)

			'inizializzazione della variabile associata alla colonna 
			dcCreResUti = New System.Data.DataColumn("CreResUti", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResUti)

			'inizializzazione della variabile associata alla colonna 
			dcCreResDaRip = New System.Data.DataColumn("CreResDaRip", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreResDaRip)

			'inizializzazione della variabile associata alla colonna 
			dcRecDedExtNeg = New System.Data.DataColumn("RecDedExtNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRecDedExtNeg)

			'inizializzazione della variabile associata alla colonna 
			dcValProdEsclPat = New System.Data.DataColumn("ValProdEsclPat", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdEsclPat)

			'inizializzazione della variabile associata alla colonna 
			dcValProdEsclDoc = New System.Data.DataColumn("ValProdEsclDoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdEsclDoc)

			'inizializzazione della variabile associata alla colonna 
			dcPlusvEsclPat = New System.Data.DataColumn("PlusvEsclPat", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcPlusvEsclPat)

			'inizializzazione della variabile associata alla colonna 
			dcPlusvEsclDoc = New System.Data.DataColumn("PlusvEsclDoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcPlusvEsclDoc)

			'inizializzazione della variabile associata alla colonna 
			dcPatentAgevPrec = New System.Data.DataColumn("PatentAgevPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcPatentAgevPrec)

			'inizializzazione della variabile associata alla colonna 
			dcPatentRecTass = New System.Data.DataColumn("PatentRecTass", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcPatentRecTass)

			'inizializzazione della variabile associata alla colonna 
			dcEccPrDichCre190 = New System.Data.DataColumn("EccPrDichCre190", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcEccPrDichCre190)

			'inizializzazione della variabile associata alla colonna 
			dcCompF24Cre190 = New System.Data.DataColumn("CompF24Cre190", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCompF24Cre190)

			'inizializzazione della variabile associata alla colonna 
			dcCredUtilCompCre190 = New System.Data.DataColumn("CredUtilCompCre190", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCredUtilCompCre190)

			'inizializzazione della variabile associata alla colonna 
			dcCreConsCre190 = New System.Data.DataColumn("CreConsCre190", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreConsCre190)

			'inizializzazione della variabile associata alla colonna 
			dcErroriContInte = New System.Data.DataColumn("ErroriContInte", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcErroriContInte)

			'inizializzazione della variabile associata alla colonna 
			dcMaggiorCredito = New System.Data.DataColumn("MaggiorCredito", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcMaggiorCredito)

			'inizializzazione della variabile associata alla colonna 
			dcTipoAiuto = New System.Data.DataColumn("TipoAiuto", GetType(Short), Nothing, System.Data.MappingType.Element)
			' TipoAiuto is Short, while CodAiuto below is a String of up to 6 characters. A
			' code with leading zeros keeps them only in the String column.
			Columns.Add(dcTipoAiuto)

			'inizializzazione della variabile associata alla colonna 
			dcCodAiuto = New System.Data.DataColumn("CodAiuto", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodAiuto.MaxLength = 6
			Columns.Add(dcCodAiuto)

			'inizializzazione della variabile associata alla colonna 
			dcCodRegBase = New System.Data.DataColumn("CodRegBase", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodRegBase.MaxLength = 2
			' CodRegBase takes at most 2 characters. CodRegProg and CodReg further down share
			' the same limit.
			Columns.Add(dcCodRegBase)

			'inizializzazione della variabile associata alla colonna 
			dcQuadro = New System.Data.DataColumn("Quadro", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcQuadro)

			'inizializzazione della variabile associata alla colonna 
			dcTipoNorma = New System.Data.DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTipoNorma)

			'inizializzazione della variabile associata alla colonna 
			dcAnno = New System.Data.DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			' Anno is a String of up to 4 characters, so it compares by character, not by
			' number. For example, "999" sorts after "1000" because "9" comes after "1".
			Columns.Add(dcAnno)

			'inizializzazione della variabile associata alla colonna 
			dcNumero = New System.Data.DataColumn("Numero", GetType(String), Nothing, System.Data.MappingType.Element)
			dcNumero.MaxLength = 5
			' Numero is a String of up to 5 characters, so leading zeros are kept. "00012" and
			' "12" are different values here.
			Columns.Add(dcNumero)

			'inizializzazione della variabile associata alla colonna 
			dcArticolo = New System.Data.DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
			dcArticolo.MaxLength = 5
			' Articolo, Comma_Num and Comma_Let each take up to 5 characters. Estensione and
			' Comma_Est are Short values stored beside them.
			Columns.Add(dcArticolo)

			'inizializzazione della variabile associata alla colonna 
			dcEstensione = New System.Data.DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcEstensione)

			'inizializzazione della variabile associata alla colonna 
			dcComma_Num = New System.Data.DataColumn("Comma_Num", GetType(String), Nothing, System.Data.MappingType.Element)
			dcComma_Num.MaxLength = 5
			Columns.Add(dcComma_Num)

			'inizializzazione della variabile associata alla colonna 
			dcComma_Est = New System.Data.DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcComma_Est)

			'inizializzazione della variabile associata alla colonna 
			dcComma_Let = New System.Data.DataColumn("Comma_Let", GetType(String), Nothing, System.Data.MappingType.Element)
			dcComma_Let.MaxLength = 5
			Columns.Add(dcComma_Let)

			'inizializzazione della variabile associata alla colonna 
			dcCodCar = New System.Data.DataColumn("CodCar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodCar.MaxLength = 20
			' CodCar takes at most 20 characters, the longest code column in this table. A
			' longer value is refused, not cut short.
			Columns.Add(dcCodCar)

			'inizializzazione della variabile associata alla colonna 
			dcCodForGiu = New System.Data.DataColumn("CodForGiu", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodForGiu.MaxLength = 2
			Columns.Add(dcCodForGiu)

			'inizializzazione della variabile associata alla colonna 
			dcDimImpresa = New System.Data.DataColumn("DimImpresa", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDimImpresa)

			'inizializzazione della variabile associata alla colonna 
			dcCodAtt = New System.Data.DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodAtt.MaxLength = 6
			' CodAtt takes at most 6 characters. Settore and TipoSIEG below are Short.
			Columns.Add(dcCodAtt)

			'inizializzazione della variabile associata alla colonna 
			dcSettore = New System.Data.DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSettore)

			'inizializzazione della variabile associata alla colonna 
			dcTipoSIEG = New System.Data.DataColumn("TipoSIEG", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTipoSIEG)

			'inizializzazione della variabile associata alla colonna 
			dcImporto = New System.Data.DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImporto)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS201 = New System.Data.DataColumn("NumModIS201", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS201)

			'inizializzazione della variabile associata alla colonna 
			dcDataIni = New System.Data.DataColumn("DataIni", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDataIni.MaxLength = 8
			' DataIni and DataFin are Strings of up to 8 characters. The table does not check
			' that they hold valid dates, and comparing two of them compares characters, not
			' dates.
			Columns.Add(dcDataIni)

			'inizializzazione della variabile associata alla colonna 
			dcDataFin = New System.Data.DataColumn("DataFin", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDataFin.MaxLength = 8
			Columns.Add(dcDataFin)

			'inizializzazione della variabile associata alla colonna 
			dcCodRegProg = New System.Data.DataColumn("CodRegProg", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodRegProg.MaxLength = 2
			Columns.Add(dcCodRegProg)

			'inizializzazione della variabile associata alla colonna 
			dcCodCom = New System.Data.DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodCom.MaxLength = 4
			' CodCom takes at most 4 characters.
			Columns.Add(dcCodCom)

			'inizializzazione della variabile associata alla colonna 
			dcTipologiaCosti = New System.Data.DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTipologiaCosti)

			'inizializzazione della variabile associata alla colonna 
			dcCostiAgev = New System.Data.DataColumn("CostiAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiAgev)

			'inizializzazione della variabile associata alla colonna 
			dcIntAiuto = New System.Data.DataColumn("IntAiuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			' IntAiuto is Decimal, so it keeps a fractional part that the Long amount columns
			' next to it cannot hold.
			Columns.Add(dcIntAiuto)

			'inizializzazione della variabile associata alla colonna 
			dcImpAiutoSpet = New System.Data.DataColumn("ImpAiutoSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImpAiutoSpet)

			'inizializzazione della variabile associata alla colonna 
			dcTotImpSpetUlt = New System.Data.DataColumn("TotImpSpetUlt", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotImpSpetUlt)

			'inizializzazione della variabile associata alla colonna 
			dcAssImpUnica = New System.Data.DataColumn("AssImpUnica", GetType(String), Nothing, System.Data.MappingType.Element)
			dcAssImpUnica.MaxLength = 1
			Columns.Add(dcAssImpUnica)

			'inizializzazione della variabile associata alla colonna 
			dcParIva1 = New System.Data.DataColumn("ParIva1", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva1.MaxLength = 11
			' ParIva1 to ParIva6 each take at most 11 characters and keep leading zeros
			' because they are Strings. A row has room for exactly six such values.
			Columns.Add(dcParIva1)

			'inizializzazione della variabile associata alla colonna 
			dcParIva2 = New System.Data.DataColumn("ParIva2", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva2.MaxLength = 11
			Columns.Add(dcParIva2)

			'inizializzazione della variabile associata alla colonna 
			dcParIva3 = New System.Data.DataColumn("ParIva3", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva3.MaxLength = 11
			Columns.Add(dcParIva3)

			'inizializzazione della variabile associata alla colonna 
			dcParIva4 = New System.Data.DataColumn("ParIva4", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva4.MaxLength = 11
			Columns.Add(dcParIva4)

			'inizializzazione della variabile associata alla colonna 
			dcParIva5 = New System.Data.DataColumn("ParIva5", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva5.MaxLength = 11
			Columns.Add(dcParIva5)

			'inizializzazione della variabile associata alla colonna 
			dcParIva6 = New System.Data.DataColumn("ParIva6", GetType(String), Nothing, System.Data.MappingType.Element)
			dcParIva6.MaxLength = 11
			Columns.Add(dcParIva6)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS202 = New System.Data.DataColumn("NumModIS202", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS202)

			'inizializzazione della variabile associata alla colonna 
			dcAliCampione = New System.Data.DataColumn("AliCampione", GetType(String), Nothing, System.Data.MappingType.Element)
			dcAliCampione.MaxLength = 6
			' AliCampione and CodAliCampione further down each take at most 6 characters, and
			' they are separate columns.
			Columns.Add(dcAliCampione)

			'inizializzazione della variabile associata alla colonna 
			dcImpCampione = New System.Data.DataColumn("ImpCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImpCampione)

			'inizializzazione della variabile associata alla colonna 
			dcImpCampioneUlt = New System.Data.DataColumn("ImpCampioneUlt", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImpCampioneUlt)

			'inizializzazione della variabile associata alla colonna 
			dcTotAbbattimento = New System.Data.DataColumn("TotAbbattimento", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotAbbattimento)

			'inizializzazione della variabile associata alla colonna 
			dcTotImpCampione = New System.Data.DataColumn("TotImpCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotImpCampione and TotAbbattimento are stored values. The table does not derive
			' them from the amount columns around them.
			Columns.Add(dcTotImpCampione)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS210 = New System.Data.DataColumn("NumModIS210", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS210)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighi1UltIS210 = New System.Data.DataColumn("NumRighi1UltIS210", GetType(Long), Nothing, System.Data.MappingType.Element)
			' NumRighi1UltIS210 is Long, while the NumMod… counters are Short with a maximum
			' of 32,767.
			Columns.Add(dcNumRighi1UltIS210)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS211 = New System.Data.DataColumn("NumModIS211", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS211)

			'inizializzazione della variabile associata alla colonna 
			dcCodAliCampione = New System.Data.DataColumn("CodAliCampione", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodAliCampione.MaxLength = 6
			Columns.Add(dcCodAliCampione)

			'inizializzazione della variabile associata alla colonna 
			dcProdEuroCampione = New System.Data.DataColumn("ProdEuroCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcProdEuroCampione)

			'inizializzazione della variabile associata alla colonna 
			dcProdFranchiCampione = New System.Data.DataColumn("ProdFranchiCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcProdFranchiCampione)

			'inizializzazione della variabile associata alla colonna 
			dcResPrecAllogSoc = New System.Data.DataColumn("ResPrecAllogSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcResPrecAllogSoc)

			'inizializzazione della variabile associata alla colonna 
			dcCredImpAllogSoc = New System.Data.DataColumn("CredImpAllogSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCredImpAllogSoc)

			'inizializzazione della variabile associata alla colonna 
			dcCredRipAllogSoc = New System.Data.DataColumn("CredRipAllogSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCredRipAllogSoc)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS231 = New System.Data.DataColumn("NumModIS231", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS231)

			'inizializzazione della variabile associata alla colonna 
			dcAmmCompVerCOVID = New System.Data.DataColumn("AmmCompVerCOVID", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmCompVerCOVID)

			'inizializzazione della variabile associata alla colonna 
			dcNumRifTransf = New System.Data.DataColumn("NumRifTransf", GetType(String), Nothing, System.Data.MappingType.Element)
			dcNumRifTransf.MaxLength = 17
			' NumRifTransf takes at most 17 characters.
			Columns.Add(dcNumRifTransf)

			'inizializzazione della variabile associata alla colonna 
			dcIR20 = New System.Data.DataColumn("IR20", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR20)

			'inizializzazione della variabile associata alla colonna 
			dcIR21 = New System.Data.DataColumn("IR21", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR21)

			'inizializzazione della variabile associata alla colonna 
			dcIR21CalcImp = New System.Data.DataColumn("IR21CalcImp", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR21CalcImp)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceIR = New System.Data.DataColumn("CreAceIR", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceIR)

			'inizializzazione della variabile associata alla colonna 
			dcCreAceIRRes = New System.Data.DataColumn("CreAceIRRes", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAceIRRes)

			'inizializzazione della variabile associata alla colonna 
			dcIR22c2 = New System.Data.DataColumn("IR22c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR22c2)

			'inizializzazione della variabile associata alla colonna 
			dcIR22c3 = New System.Data.DataColumn("IR22c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR22c3)

			'inizializzazione della variabile associata alla colonna 
			dcIR23 = New System.Data.DataColumn("IR23", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR23)

			'inizializzazione della variabile associata alla colonna 
			dcIR23Mod = New System.Data.DataColumn("IR23Mod", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR23Mod)

			'inizializzazione della variabile associata alla colonna 
			dcIR24 = New System.Data.DataColumn("IR24", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR24)

			'inizializzazione della variabile associata alla colonna 
			dcDiffZFU = New System.Data.DataColumn("DiffZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDiffZFU)

			'inizializzazione della variabile associata alla colonna 
			dcIAccDovIR = New System.Data.DataColumn("IAccDovIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			' IAccDovIR, IAccVerIR, IIAccDovIR and IIAccVerIR are Decimal, while the IR
			' amounts around them are Long. In Visual Basic, adding a Long to one of these
			' gives a Decimal result.
			Columns.Add(dcIAccDovIR)

			'inizializzazione della variabile associata alla colonna 
			dcIAccVerIR = New System.Data.DataColumn("IAccVerIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIAccVerIR)

			'inizializzazione della variabile associata alla colonna 
			dcIIAccDovIR = New System.Data.DataColumn("IIAccDovIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIIAccDovIR)

			'inizializzazione della variabile associata alla colonna 
			dcIIAccVerIR = New System.Data.DataColumn("IIAccVerIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIIAccVerIR)

			'inizializzazione della variabile associata alla colonna 
			dcCreRivAttiRec = New System.Data.DataColumn("CreRivAttiRec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreRivAttiRec)

			'inizializzazione della variabile associata alla colonna 
			dcIR25VersF24 = New System.Data.DataColumn("IR25VersF24", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR25VersF24)

			'inizializzazione della variabile associata alla colonna 
			dcCodReg = New System.Data.DataColumn("CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodReg.MaxLength = 2
			Columns.Add(dcCodReg)

			'inizializzazione della variabile associata alla colonna 
			dcDesReg_Irap = New System.Data.DataColumn("DesReg_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDesReg_Irap.MaxLength = 28
			' DesReg_Irap takes at most 28 characters, and a longer description is refused.
			' CodReg above is limited to 2.
			Columns.Add(dcDesReg_Irap)

			'inizializzazione della variabile associata alla colonna 
			dcIrapDaVers = New System.Data.DataColumn("IrapDaVers", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIrapDaVers)

			'inizializzazione della variabile associata alla colonna 
			dcIR26 = New System.Data.DataColumn("IR26", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR26)

			'inizializzazione della variabile associata alla colonna 
			dcIR27 = New System.Data.DataColumn("IR27", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR27)

			'inizializzazione della variabile associata alla colonna 
			dcIR28Man = New System.Data.DataColumn("IR28Man", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR28Man)

			'inizializzazione della variabile associata alla colonna 
			dcEccZFU = New System.Data.DataColumn("EccZFU", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcEccZFU)

			'inizializzazione della variabile associata alla colonna 
			dcIR28c3 = New System.Data.DataColumn("IR28c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR28c3)

			'inizializzazione della variabile associata alla colonna 
			dcIR29 = New System.Data.DataColumn("IR29", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR29)

			'inizializzazione della variabile associata alla colonna 
			dcIR30 = New System.Data.DataColumn("IR30", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR30)

			'inizializzazione della variabile associata alla colonna 
			dcIR31ParIva = New System.Data.DataColumn("IR31ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIR31ParIva.MaxLength = 11
			' IR31ParIva takes at most 11 characters, the same limit as ParIva1 to ParIva6.
			Columns.Add(dcIR31ParIva)

			'inizializzazione della variabile associata alla colonna 
			dcIR31 = New System.Data.DataColumn("IR31", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR31)

			'inizializzazione della variabile associata alla colonna 
			dcUtiCreIrap = New System.Data.DataColumn("UtiCreIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUtiCreIrap)

			'inizializzazione della variabile associata alla colonna 
			dcModCompInt = New System.Data.DataColumn("ModCompInt", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcModCompInt)

			'inizializzazione della variabile associata alla colonna 
			dcTotValProd_Rid = New System.Data.DataColumn("TotValProd_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			' The columns ending in _Rid form a separate set of stored values.
			' TotValProd_Rid_Flag is a Short flag within that set. Nothing in the table ties
			' any _Rid column to bridator counterpart without the suffix.
			Columns.Add(dcTotValProd_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcTotValProd_Rid_Flag = New System.Data.DataColumn("TotValProd_Rid_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotValProd_Rid_Flag)

			'inizializzazione della variabile associata alla colonna 
			dcDedart11c1letta_Rid = New System.Data.DataColumn("Dedart11c1letta_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedart11c1letta_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedart11c1aIC67_Rid = New System.Data.DataColumn("Dedart11c1aIC67_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedart11c1aIC67_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedCosPersDip_Rid = New System.Data.DataColumn("DedCosPersDip_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCosPersDip_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedRicercatori_Rid = New System.Data.DataColumn("DedRicercatori_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedRicercatori_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedCoopSoc_Rid = New System.Data.DataColumn("DedCoopSoc_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCoopSoc_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcValProdEsSIIQ_Rid = New System.Data.DataColumn("ValProdEsSIIQ_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdEsSIIQ_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedart15c4_Rid = New System.Data.DataColumn("Dedart15c4_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedart15c4_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDedContrCons_Rid = New System.Data.DataColumn("DedContrCons_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedContrCons_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcUlterioreDed_Rid = New System.Data.DataColumn("UlterioreDed_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUlterioreDed_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcUltDedGEIE_Rid = New System.Data.DataColumn("UltDedGEIE_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUltDedGEIE_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNet_GEIE_Rid = New System.Data.DataColumn("ValProdNet_GEIE_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNet_GEIE_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNet_Rid = New System.Data.DataColumn("ValProdNet_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdNet_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcEsonero_Rid = New System.Data.DataColumn("Esonero_Rid", GetType(String), Nothing, System.Data.MappingType.Element)
			dcEsonero_Rid.MaxLength = 1
			Columns.Add(dcEsonero_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcReddMin_Rid = New System.Data.DataColumn("ReddMin_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcReddMin_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcRetrSomme_Cont_Rid = New System.Data.DataColumn("RetrSomme_Cont_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRetrSomme_Cont_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcRetrSomme_Rid = New System.Data.DataColumn("RetrSomme_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRetrSomme_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcIntPass_Cont_Rid = New System.Data.DataColumn("IntPass_Cont_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIntPass_Cont_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcIntPass_Rid = New System.Data.DataColumn("IntPass_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIntPass_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcDeduzioni_Rid = New System.Data.DataColumn("Deduzioni_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDeduzioni_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcValProd_Rid = New System.Data.DataColumn("ValProd_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProd_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcTotImpRid_Rid = New System.Data.DataColumn("TotImpRid_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTotImpRid_Rid)

			'inizializzazione della variabile associata alla colonna 
			dcTotValProdNetc_3_P = New System.Data.DataColumn("TotValProdNetc_3_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			' The columns ending in _P form yet another independent set, alongside the plain
			' and _Rid versions. Each of the three must be written on bridator own.
			Columns.Add(dcTotValProdNetc_3_P)

			'inizializzazione della variabile associata alla colonna 
			dcDedArt11C1LettA_P = New System.Data.DataColumn("DedArt11C1LettA_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedArt11C1LettA_P)

			'inizializzazione della variabile associata alla colonna 
			dcDedArt11c_4Bis_P = New System.Data.DataColumn("DedArt11c_4Bis_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedArt11c_4Bis_P)

			'inizializzazione della variabile associata alla colonna 
			dcDedIncOcc_P = New System.Data.DataColumn("DedIncOcc_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedIncOcc_P)

			'inizializzazione della variabile associata alla colonna 
			dcDedCosResPersDip_P = New System.Data.DataColumn("DedCosResPersDip_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCosResPersDip_P)

			'inizializzazione della variabile associata alla colonna 
			dcDeduzRicercatori_P = New System.Data.DataColumn("DeduzRicercatori_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDeduzRicercatori_P)

			'inizializzazione della variabile associata alla colonna 
			dcDedCoopSociali_P = New System.Data.DataColumn("DedCoopSociali_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedCoopSociali_P)

			'inizializzazione della variabile associata alla colonna 
			dcUltDedEsclGEIE_P = New System.Data.DataColumn("UltDedEsclGEIE_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcUltDedEsclGEIE_P)

			'inizializzazione della variabile associata alla colonna 
			dcAltreDeduz_P = New System.Data.DataColumn("AltreDeduz_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltreDeduz_P)

			'inizializzazione della variabile associata alla colonna 
			dcValoreProdNetta_P = New System.Data.DataColumn("ValoreProdNetta_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValoreProdNetta_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR21_P = New System.Data.DataColumn("IR21_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR21_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR22c3_P = New System.Data.DataColumn("IR22c3_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR22c3_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR23Mod_P = New System.Data.DataColumn("IR23Mod_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR23Mod_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR24_P = New System.Data.DataColumn("IR24_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR24_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR25VersF24_P = New System.Data.DataColumn("IR25VersF24_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR25VersF24_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR26_P = New System.Data.DataColumn("IR26_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR26_P)

			'inizializzazione della variabile associata alla colonna 
			dcIR27_P = New System.Data.DataColumn("IR27_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIR27_P)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighiProg = New System.Data.DataColumn("NumRighiProg", GetType(Long), Nothing, System.Data.MappingType.Element)
			' NumRighiProg, NumRighiUlt and NumRighi1UltUnica are Long counters. The NumMod…
			' columns are Short and cap at 32,767.
			Columns.Add(dcNumRighiProg)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighiUlt = New System.Data.DataColumn("NumRighiUlt", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumRighiUlt)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighi1UltUnica = New System.Data.DataColumn("NumRighi1UltUnica", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumRighi1UltUnica)

			'inizializzazione della variabile associata alla colonna 
			dcMaggComp = New System.Data.DataColumn("MaggComp", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcMaggComp)

			'inizializzazione della variabile associata alla colonna 
			dcRetrperdip = New System.Data.DataColumn("Retrperdip", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRetrperdip)

			'inizializzazione della variabile associata alla colonna 
			dcReddAssLavDip = New System.Data.DataColumn("ReddAssLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcReddAssLavDip)

			'inizializzazione della variabile associata alla colonna 
			dcReddLavAutExArt67 = New System.Data.DataColumn("ReddLavAutExArt67", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcReddLavAutExArt67)

			'inizializzazione della variabile associata alla colonna 
			dcValProdNetta = New System.Data.DataColumn("ValProdNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
			' ValProdNetta is not ValoreProdNetta, which sits further up. The two names are
			' close enough that a mistyped lookup still finds a column.
			Columns.Add(dcValProdNetta)

			'inizializzazione della variabile associata alla colonna 
			dcSemplif = New System.Data.DataColumn("Semplif", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSemplif.MaxLength = 1
			' Semplif is a one-character String flag, with no allowed values enforced.
			Columns.Add(dcSemplif)

			'inizializzazione della variabile associata alla colonna 
			dcValprodVar = New System.Data.DataColumn("ValprodVar", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValprodVar)

			'inizializzazione della variabile associata alla colonna 
			dcIE34DaCont = New System.Data.DataColumn("IE34DaCont", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIE34DaCont)

			'inizializzazione della variabile associata alla colonna 
			dcIE34DaRg = New System.Data.DataColumn("IE34DaRg", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIE34DaRg)

			'inizializzazione della variabile associata alla colonna 
			dcValprodForf = New System.Data.DataColumn("ValprodForf", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValprodForf)

			'inizializzazione della variabile associata alla colonna 
			dcCorrAgrM1 = New System.Data.DataColumn("CorrAgrM1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCorrAgrM1)

			'inizializzazione della variabile associata alla colonna 
			dcAcqxProdM1 = New System.Data.DataColumn("AcqxProdM1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAcqxProdM1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdAgrM1 = New System.Data.DataColumn("ValProdAgrM1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdAgrM1)

			'inizializzazione della variabile associata alla colonna 
			dcCorrAgrM2 = New System.Data.DataColumn("CorrAgrM2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCorrAgrM2)

			'inizializzazione della variabile associata alla colonna 
			dcAcqxProdM2 = New System.Data.DataColumn("AcqxProdM2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAcqxProdM2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdAgrM2 = New System.Data.DataColumn("ValProdAgrM2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdAgrM2)

			'inizializzazione della variabile associata alla colonna 
			dcCompProfArtc1 = New System.Data.DataColumn("CompProfArtc1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCompProfArtc1)

			'inizializzazione della variabile associata alla colonna 
			dcRettCompensi = New System.Data.DataColumn("RettCompensi", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRettCompensi)

			'inizializzazione della variabile associata alla colonna 
			dcCompProfArtc2 = New System.Data.DataColumn("CompProfArtc2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCompProfArtc2)

			'inizializzazione della variabile associata alla colonna 
			dcCostiAttEsRE = New System.Data.DataColumn("CostiAttEsRE", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiAttEsRE)

			'inizializzazione della variabile associata alla colonna 
			dcCostiAttEsRettc1 = New System.Data.DataColumn("CostiAttEsRettc1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiAttEsRettc1)

			'inizializzazione della variabile associata alla colonna 
			dcCostiAttEs = New System.Data.DataColumn("CostiAttEs", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostiAttEs)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS1C1 = New System.Data.DataColumn("ValProdS1C1", GetType(Long), Nothing, System.Data.MappingType.Element)
			' ValProdS1C1 to ValProdS5C3 form a grid of sections 1 to 5 by columns 1 to 3,
			' plus a ValProdS4MII row. Each cell is an independent Long value.
			Columns.Add(dcValProdS1C1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS1C2 = New System.Data.DataColumn("ValProdS1C2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS1C2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS1C3 = New System.Data.DataColumn("ValProdS1C3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS1C3)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS2C1 = New System.Data.DataColumn("ValProdS2C1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS2C1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS2C2 = New System.Data.DataColumn("ValProdS2C2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS2C2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS2C3 = New System.Data.DataColumn("ValProdS2C3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS2C3)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS3C1 = New System.Data.DataColumn("ValProdS3C1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS3C1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS3C2 = New System.Data.DataColumn("ValProdS3C2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS3C2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS3C3 = New System.Data.DataColumn("ValProdS3C3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS3C3)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4C1 = New System.Data.DataColumn("ValProdS4C1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4C1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4C2 = New System.Data.DataColumn("ValProdS4C2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4C2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4C3 = New System.Data.DataColumn("ValProdS4C3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4C3)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4MIIC1 = New System.Data.DataColumn("ValProdS4MIIC1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4MIIC1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4MIIC2 = New System.Data.DataColumn("ValProdS4MIIC2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4MIIC2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS4MIIC3 = New System.Data.DataColumn("ValProdS4MIIC3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS4MIIC3)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS5C1 = New System.Data.DataColumn("ValProdS5C1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS5C1)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS5C2 = New System.Data.DataColumn("ValProdS5C2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS5C2)

			'inizializzazione della variabile associata alla colonna 
			dcValProdS5C3 = New System.Data.DataColumn("ValProdS5C3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcValProdS5C3)

			'inizializzazione della variabile associata alla colonna 
			dcTotValProdNetc_3 = New System.Data.DataColumn("TotValProdNetc_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			' TotValProdNetc_3 is stored, not computed. The ValProdS columns above can change
			' without it changing.
			Columns.Add(dcTotValProdNetc_3)

			'inizializzazione della variabile associata alla colonna 
			dcIS4DiCui = New System.Data.DataColumn("IS4DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS4DiCui)

			'inizializzazione della variabile associata alla colonna 
			dcIS5Pos = New System.Data.DataColumn("IS5Pos", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcIS5Pos)

			'inizializzazione della variabile associata alla colonna 
			dcIS33Opzione = New System.Data.DataColumn("IS33Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS33Opzione.MaxLength = 1
			' IS33Opzione and IS33Revoca are separate one-character flags. The table does not
			' stop both from being set in the same row.
			Columns.Add(dcIS33Opzione)

			'inizializzazione della variabile associata alla colonna 
			dcIS33Revoca = New System.Data.DataColumn("IS33Revoca", GetType(String), Nothing, System.Data.MappingType.Element)
			dcIS33Revoca.MaxLength = 1
			Columns.Add(dcIS33Revoca)

			'inizializzazione della variabile associata alla colonna 
			dcSezPerDeduz = New System.Data.DataColumn("SezPerDeduz", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSezPerDeduz)

			'inizializzazione della variabile associata alla colonna 
			dcDedContrCons_P = New System.Data.DataColumn("DedContrCons_P", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcDedContrCons_P)

			'inizializzazione della variabile associata alla colonna 
			dcAltriceProvCont = New System.Data.DataColumn("AltriceProvCont", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAltriceProvCont)

			'inizializzazione della variabile associata alla colonna 
			dcAlRicContAum = New System.Data.DataColumn("AlRicContAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAlRicContAum)

			'inizializzazione della variabile associata alla colonna 
			dcAlRicImpAum = New System.Data.DataColumn("AlRicImpAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAlRicImpAum)

			'inizializzazione della variabile associata alla colonna 
			dcAlRicContDim = New System.Data.DataColumn("AlRicContDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAlRicContDim)

			'inizializzazione della variabile associata alla colonna 
			dcCosServCont = New System.Data.DataColumn("CosServCont", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosServCont)

			'inizializzazione della variabile associata alla colonna 
			dcCosServImpAum = New System.Data.DataColumn("CosServImpAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosServImpAum)

			'inizializzazione della variabile associata alla colonna 
			dcCosServAum = New System.Data.DataColumn("CosServAum", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosServAum)

			'inizializzazione della variabile associata alla colonna 
			dcCosServImpDim = New System.Data.DataColumn("CosServImpDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosServImpDim)

			'inizializzazione della variabile associata alla colonna 
			dcCosServDim = New System.Data.DataColumn("CosServDim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCosServDim)

			'inizializzazione della variabile associata alla colonna 
			dcCostservRfRg = New System.Data.DataColumn("CostservRfRg", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCostservRfRg)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighi1UltIS211 = New System.Data.DataColumn("NumRighi1UltIS211", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumRighi1UltIS211)

			'inizializzazione della variabile associata alla colonna 
			dcRipEuroCampione = New System.Data.DataColumn("RipEuroCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRipEuroCampione)

			'inizializzazione della variabile associata alla colonna 
			dcRipFranchiCampione = New System.Data.DataColumn("RipFranchiCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRipFranchiCampione)

			'inizializzazione della variabile associata alla colonna 
			dcAmmCompCOVID_RIP231 = New System.Data.DataColumn("AmmCompCOVID_RIP231", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcAmmCompCOVID_RIP231)

			'inizializzazione della variabile associata alla colonna 
			dcDeduzioni_Rid_Flag = New System.Data.DataColumn("Deduzioni_Rid_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
			' Deduzioni_Rid_Flag is Short, while the Deduzioni_Rid amount is Long and sits
			' further up in the list.
			Columns.Add(dcDeduzioni_Rid_Flag)

			'inizializzazione della variabile associata alla colonna 
			dcNumModIS240 = New System.Data.DataColumn("NumModIS240", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumModIS240)

			'inizializzazione della variabile associata alla colonna 
			dcNumRighiMeccFront = New System.Data.DataColumn("NumRighiMeccFront", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumRighiMeccFront)

			'inizializzazione della variabile associata alla colonna 
			dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			' Sys_NumArc takes at most 3 characters and is the third part of the table key. It
			' becomes non-nullable only through the constraint below, not through a setting
			' here. A row without a value in it cannot be added once that constraint is in
			' place.
			Columns.Add(dcSys_NumArc)

			'inizializzazione della variabile associata alla colonna 
			dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			' With AllowDBNull off, a row whose Sys_Identity is DBNull cannot be added. New
			' rows never hit this, because AutoIncrement fills the value. Rows that arrive
			' with an explicit DBNull in this column are rejected.
			dcSys_Identity.AllowDBNull = False
			' AutoIncrement numbers come from this table instance alone. With seed 1 and step
			' 1, the first row created gets 1, the second 2 and the third 3. A number is taken
			' when NewRow builds the row, so a row built and then thrown away leaves a gap.
			' Every new instance of the table starts again at 1, so the same number can turn
			' up in rows of different instances. As an Integer column, the counter tops out at
			' 2,147,483,647.
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)

			'inizializzazione della variabile associata alla colonna 
			dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			' Sys_NumDic has neither a default nor an auto-increment, so every row must be
			' given a value before it joins the table. A row still holding DBNull here makes
			' Rows.Add throw a NoNullAllowedException. As an Integer, it holds values up to
			' 2,147,483,647.
			dcSys_NumDic.AllowDBNull = False
			Columns.Add(dcSys_NumDic)

			Constraints.Add(New System.Data.UniqueConstraint("Uqc760_040", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

		End Sub 'InitClass

	End Class '_760_040DataTable

End Class
