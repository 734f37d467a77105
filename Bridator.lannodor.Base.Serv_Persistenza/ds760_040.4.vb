Imports System.Data
Imports System.Collections

Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Every ...Column property below returns the DataColumn object this table holds, not a
        ''' copy and not a name. Indexing a row with it skips the by-name lookup that
        ''' row("Name") does, and it keeps working if ColumnName changes. The properties are
        ''' read-only, so callers cannot swap in another column. Anything set on the returned
        ''' object (Expression, DefaultValue, ReadOnly, MaxLength) changes the one column that
        ''' every screen and calculation shares. If a backing field is still Nothing, the getter
        ''' returns Nothing, and DataRow rejects a Nothing column with an exception.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter reads dcFLAG again on every call. A caller that keeps the returned
                ' object in a local therefore holds whatever column the field referred to at that
                ' moment, even if the field is later set to a different column.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are linked by name only. The two getters read two separate fields and
        ''' share no logic, so nothing here carries a value written through one column into the
        ''' other.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Because the property returns the shared object, handlers of the table's ColumnChanging
        ''' or ColumnChanged events can test e.Column Is OraVarColumn. That test is True only for
        ''' edits to this table's own column. A test on ColumnName alone would also match a column
        ''' with the same name in another table.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FLAG above and FlagEdit here are two separate columns with separate fields. Writing
        ''' one leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' The two objects differ, so a ColumnChanged branch guarded by e.Column Is
                ' FlagEditColumn is skipped when only FLAG is edited, and the reverse holds too.
                ' Visual Basic compares identifiers without regard to case, so a property spelled
                ' FlagColumn could not be added next to FLAGColumn.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' DataRow throws ArgumentException when it is given a column that belongs to another
        ''' table. This object therefore works only with rows of this table instance. Rows of a Copy
        ''' or Clone of the table carry their own column objects and must be indexed through that
        ''' table's ChiavePadreColumn.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' For a null value, row(ChiaveCustomColumn) returns DBNull.Value, not Nothing. Test
        ''' row.IsNull(ChiaveCustomColumn) first, because a direct conversion of DBNull to a number
        ''' or string type throws.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' ForzaQuadro and QuadroChiuso, next, are two fields behind two getters. Nothing in either
        ''' getter keeps one value consistent with the other.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property QuadroChiusoColumn() As DataColumn
            Get
                ' To read what a row held before pending edits, pass this column with
                ' DataRowVersion.Original to the row indexer. A row in the Added state has no
                ' original version, and that read throws VersionNotFoundException.
                Return dcQuadroChiuso
            End Get
        End Property

        Public ReadOnly Property TipoInsColumn() As DataColumn
            Get
                Return dcTipoIns
            End Get
        End Property

        Public ReadOnly Property ProvenienzaISIColumn() As DataColumn
            Get
                Return dcProvenienzaISI
            End Get
        End Property

        ''' <summary>
        ''' The underscore is part of the identifier, and the backing field dcCalc_Q keeps it. A
        ''' property named CalcQColumn would be a different member.
        ''' </summary>
        Public ReadOnly Property Calc_QColumn() As DataColumn
            Get
                Return dcCalc_Q
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select, DataView.RowFilter and DataView.Sort take column names as strings, not
        ''' column objects. Building those strings from CodSogColumn.ColumnName keeps them in step
        ''' if the column is renamed. A literal name would not follow the rename.
        ''' </summary>
        Public ReadOnly Property CodSogColumn() As DataColumn
            Get
                Return dcCodSog
            End Get
        End Property

        Public ReadOnly Property MagRicStsColumn() As DataColumn
            Get
                Return dcMagRicSts
            End Get
        End Property

        ''' <summary>
        ''' The run from RicvprestIRAP down to OneriDivGestIRAP has thirteen properties, and twelve
        ''' of them end in IRAP. TotCompPos, after AltriRicProvIRAP, is the one that does not.
        ''' Selecting this run by the IRAP suffix therefore leaves TotCompPos out.
        ''' </summary>
        Public ReadOnly Property RicvprestIRAPColumn() As DataColumn
            Get
                Return dcRicvprestIRAP
            End Get
        End Property

        ''' <summary>
        ''' VarRimLavIRAP and VarCorsoLavIRAP, next, both start with Var and end in LavIRAP. Only
        ''' the middle word tells them apart, and each getter returns its own field.
        ''' </summary>
        Public ReadOnly Property VarRimLavIRAPColumn() As DataColumn
            Get
                Return dcVarRimLavIRAP
            End Get
        End Property

        Public ReadOnly Property VarCorsoLavIRAPColumn() As DataColumn
            Get
                Return dcVarCorsoLavIRAP
            End Get
        End Property

        Public ReadOnly Property IncrImmLavintIRAPColumn() As DataColumn
            Get
                Return dcIncrImmLavintIRAP
            End Get
        End Property

        Public ReadOnly Property AltriRicProvIRAPColumn() As DataColumn
            Get
                Return dcAltriRicProvIRAP
            End Get
        End Property

        ''' <summary>
        ''' TotCompPos here and TotCompNeg further down are separate columns. Their getters do no
        ''' arithmetic and tie neither column to the IRAP columns around them.
        ''' </summary>
        Public ReadOnly Property TotCompPosColumn() As DataColumn
            Get
                Return dcTotCompPos
            End Get
        End Property

        ''' <summary>
        ''' Six properties carry Ind before IRAP, from CostMatPrimeIndIRAP to VarMatPriIndIRAP. Ind
        ''' is only part of the name; it is not an indexer or a parameter, and each property is read
        ''' like any other.
        ''' </summary>
        Public ReadOnly Property CostMatPrimeIndIRAPColumn() As DataColumn
            Get
                Return dcCostMatPrimeIndIRAP
            End Get
        End Property

        Public ReadOnly Property CostiServiziIndIRAPColumn() As DataColumn
            Get
                Return dcCostiServiziIndIRAP
            End Get
        End Property

        ''' <summary>
        ''' This name is spelled CosBeniTerzi, without the t that CostMatPrime and CostiServizi have
        ''' just above. A text search for Cost will not find it.
        ''' </summary>
        Public ReadOnly Property CosBeniTerziIndIRAPColumn() As DataColumn
            Get
                Return dcCosBeniTerziIndIRAP
            End Get
        End Property

        ''' <summary>
        ''' AmmImmImmIndIRAP and AmmImmMatIndIRAP, next, differ only in the third part of the name,
        ''' Imm against Mat. They return different fields.
        ''' </summary>
        Public ReadOnly Property AmmImmImmIndIRAPColumn() As DataColumn
            Get
                Return dcAmmImmImmIndIRAP
            End Get
        End Property

        Public ReadOnly Property AmmImmMatIndIRAPColumn() As DataColumn
            Get
                Return dcAmmImmMatIndIRAP
            End Get
        End Property

        ''' <summary>
        ''' VarMatPriIndIRAP starts with Var, like VarRimLavIRAP and VarCorsoLavIRAP above. A prefix
        ''' filter on Var therefore picks it out of the Ind group together with those two.
        ''' </summary>
        Public ReadOnly Property VarMatPriIndIRAPColumn() As DataColumn
            Get
                Return dcVarMatPriIndIRAP
            End Get
        End Property

        Public ReadOnly Property OneriDivGestIRAPColumn() As DataColumn
            Get
                Return dcOneriDivGestIRAP
            End Get
        End Property

        Public ReadOnly Property TotCompNegColumn() As DataColumn
            Get
                Return dcTotCompNeg
            End Get
        End Property

        Public ReadOnly Property DisattivaRipColumn() As DataColumn
            Get
                Return dcDisattivaRip
            End Get
        End Property

        ''' <summary>
        ''' Imp at the start of this name belongs to a plain name. This property is not one of the
        ''' numbered ImpnAltVarAum or ImpnAltVarDim amount columns, yet a prefix match on Imp would
        ''' pick it up along with them.
        ''' </summary>
        Public ReadOnly Property ImpConcessionariaColumn() As DataColumn
            Get
                Return dcImpConcessionaria
            End Get
        End Property

        Public ReadOnly Property NoPresentaColumn() As DataColumn
            Get
                Return dcNoPresenta
            End Get
        End Property

        ''' <summary>
        ''' Setting DefaultValue on this column affects only rows created afterwards with NewRow.
        ''' Rows already in the table keep their stored value.
        ''' </summary>
        Public ReadOnly Property DirittoCamColumn() As DataColumn
            Get
                Return dcDirittoCam
            End Get
        End Property

        ''' <summary>
        ''' IntAttiviProvAss and IntPassiviOnAss, next, are not spelled in parallel: one ends
        ''' ProvAss, the other OnAss. Deriving one name from the other by swapping Attivi for
        ''' Passivi gives IntPassiviProvAss, which no property has.
        ''' </summary>
        Public ReadOnly Property IntAttiviProvAssColumn() As DataColumn
            Get
                Return dcIntAttiviProvAss
            End Get
        End Property

        Public ReadOnly Property IntPassiviOnAssColumn() As DataColumn
            Get
                ' IntPassiviOnAss here and IntPassivi, much further down beside ValProdArti, are
                ' two columns with two fields.
                Return dcIntPassiviOnAss
            End Get
        End Property

        ''' <summary>
        ''' MargineInt and MargInt, further down, are distinct columns. The names are close
        ''' enough to swap by mistake, and doing so reads or writes a different figure.
        ''' </summary>
        Public ReadOnly Property MargineIntColumn() As DataColumn
            Get
                Return dcMargineInt
            End Get
        End Property

        Public ReadOnly Property CommAttiveColumn() As DataColumn
            Get
                Return dcCommAttive
            End Get
        End Property

        Public ReadOnly Property CommPassiveColumn() As DataColumn
            Get
                Return dcCommPassive
            End Get
        End Property

        ''' <summary>
        ''' Whether this column follows CommAttive and CommPassive is not decided in this getter. If
        ''' its Expression is set, the DataTable computes the value and treats the column as
        ''' read-only, so writes throw ReadOnlyException. If no Expression is set, the column holds
        ''' whatever is written to it.
        ''' </summary>
        Public ReadOnly Property CommNetteColumn() As DataColumn
            Get
                Return dcCommNette
            End Get
        End Property

        Public ReadOnly Property DivProvSimiliColumn() As DataColumn
            Get
                Return dcDivProvSimili
            End Get
        End Property

        ''' <summary>
        ''' RisAttNegoz and RisAttCop share the RisAtt start, and a StartsWith match on RisAtt
        ''' returns both. RisCommProv, RisFairValue and RisNettoRedisMon share only Ris and are
        ''' separate columns.
        ''' </summary>
        Public ReadOnly Property RisAttNegozColumn() As DataColumn
            Get
                Return dcRisAttNegoz
            End Get
        End Property

        Public ReadOnly Property RisAttCopColumn() As DataColumn
            Get
                Return dcRisAttCop
            End Get
        End Property

        Public ReadOnly Property UtCessCredColumn() As DataColumn
            Get
                Return dcUtCessCred
            End Get
        End Property

        Public ReadOnly Property RisFairValueColumn() As DataColumn
            Get
                Return dcRisFairValue
            End Get
        End Property

        Public ReadOnly Property MargIntColumn() As DataColumn
            Get
                Return dcMargInt
            End Get
        End Property

        ''' <summary>
        ''' Dividendi and DividendiAss, further down, are separate columns. Neither property
        ''' stands in for the other.
        ''' </summary>
        Public ReadOnly Property DividendiColumn() As DataColumn
            Get
                Return dcDividendi
            End Get
        End Property

        ''' <summary>
        ''' AmmBeniMatImm here and AmmBeniStru further down share the AmmBeni start. They are two
        ''' separate columns.
        ''' </summary>
        Public ReadOnly Property AmmBeniMatImmColumn() As DataColumn
            Get
                Return dcAmmBeniMatImm
            End Get
        End Property

        ''' <summary>
        ''' AltreSpesAmm here and AltreSpeseAmm further down differ by one letter but are two
        ''' columns with two backing fields.
        ''' </summary>
        Public ReadOnly Property AltreSpesAmmColumn() As DataColumn
            Get
                Return dcAltreSpesAmm
            End Get
        End Property

        ''' <summary>
        ''' The c1 suffix marks bridator own column, not an alias. RettDeterCredc1 and RettDeterCred
        ''' hold separate values. The same holds for VarAumIASIFRSc1 beside VarAumIASIFRS, and
        ''' for VarDimIASIFRSc1, VarDimIASIFRSc2 and VarDimIASIFRSDiv beside VarDimIASIFRS.
        ''' </summary>
        Public ReadOnly Property RettDeterCredc1Column() As DataColumn
            Get
                Return dcRettDeterCredc1
            End Get
        End Property

        ''' <summary>
        ''' RettDeterCredc1 and RettDeterCred are two column objects. Writing both in one row raises
        ''' one ColumnChanging and ColumnChanged pair per assignment, and each pair carries its own
        ''' column in e.Column.
        ''' </summary>
        Public ReadOnly Property RettDeterCredColumn() As DataColumn
            Get
                Return dcRettDeterCred
            End Get
        End Property

        Public ReadOnly Property InteressiNettiColumn() As DataColumn
            Get
                Return dcInteressiNetti
            End Get
        End Property

        Public ReadOnly Property RisCommProvColumn() As DataColumn
            Get
                Return dcRisCommProv
            End Get
        End Property

        Public ReadOnly Property CostiProdBancColumn() As DataColumn
            Get
                Return dcCostiProdBanc
            End Get
        End Property

        Public ReadOnly Property RisNettoRedisMonColumn() As DataColumn
            Get
                Return dcRisNettoRedisMon
            End Get
        End Property

        ''' <summary>
        ''' Here imm and mat are written in lower case inside AmmimmmatImmBanc, unlike
        ''' AmmImmMatIndIRAP above. A case-sensitive text search for AmmImmMat misses this property,
        ''' although Visual Basic matches identifiers without regard to case.
        ''' </summary>
        Public ReadOnly Property AmmimmmatImmBancColumn() As DataColumn
            Get
                Return dcAmmimmmatImmBanc
            End Get
        End Property

        ''' <summary>
        ''' SpeseAmminist spells out the longer Amminist ending. It is a third column, distinct from
        ''' both AltreSpesAmm and AltreSpeseAmm.
        ''' </summary>
        Public ReadOnly Property SpeseAmministColumn() As DataColumn
            Get
                Return dcSpeseAmminist
            End Get
        End Property

        ''' <summary>
        ''' RisConTecRamiDanni and RisConTecRamiVita, next, differ only in their last word. Each has
        ''' its own field.
        ''' </summary>
        Public ReadOnly Property RisConTecRamiDanniColumn() As DataColumn
            Get
                Return dcRisConTecRamiDanni
            End Get
        End Property

        Public ReadOnly Property RisConTecRamiVitaColumn() As DataColumn
            Get
                Return dcRisConTecRamiVita
            End Get
        End Property

        Public ReadOnly Property AmmBeniStruColumn() As DataColumn
            Get
                Return dcAmmBeniStru
            End Get
        End Property

        Public ReadOnly Property AltreSpeseAmmColumn() As DataColumn
            Get
                Return dcAltreSpeseAmm
            End Get
        End Property

        Public ReadOnly Property DividendiAssColumn() As DataColumn
            Get
                Return dcDividendiAss
            End Get
        End Property

        ''' <summary>
        ''' PerdDeterCred starts with Perd, where RettDeterCred and RettDeterCredc1 above start with
        ''' Rett. All three share DeterCred and are three columns.
        ''' </summary>
        Public ReadOnly Property PerdDeterCredColumn() As DataColumn
            Get
                Return dcPerdDeterCred
            End Get
        End Property

        ''' <summary>
        ''' Costiart11c1lB must be written exactly so in a case-sensitive text search.
        ''' DedArt11C1LettA, further down, writes a similar run of letters and digits with capitals
        ''' and Lett, so a pattern built on either spelling will not find the other.
        ''' </summary>
        Public ReadOnly Property Costiart11c1lBColumn() As DataColumn
            Get
                Return dcCostiart11c1lB
            End Get
        End Property

        Public ReadOnly Property QuotaIntLeasColumn() As DataColumn
            Get
                Return dcQuotaIntLeas
            End Get
        End Property

        Public ReadOnly Property SvalPerdCreditiColumn() As DataColumn
            Get
                Return dcSvalPerdCrediti
            End Get
        End Property

        ''' <summary>
        ''' Short names such as ICI are easy to mistype as strings. A misspelled property name like
        ''' ICIColum fails at compile time, while a misspelled literal in row("...") fails only when
        ''' that line runs.
        ''' </summary>
        Public ReadOnly Property ICIColumn() As DataColumn
            Get
                Return dcICI
            End Get
        End Property

        ''' <summary>
        ''' AmmIndMarAvv here and AmmMarchiAvv, further down after UtilFndRiscOnDed, share the Avv
        ''' ending. They are two separate columns.
        ''' </summary>
        Public ReadOnly Property AmmIndMarAvvColumn() As DataColumn
            Get
                Return dcAmmIndMarAvv
            End Get
        End Property

        Public ReadOnly Property InteressiPassIndColumn() As DataColumn
            Get
                Return dcInteressiPassInd
            End Get
        End Property

        Public ReadOnly Property VarAumIASIFRSc1Column() As DataColumn
            Get
                Return dcVarAumIASIFRSc1
            End Get
        End Property

        Public ReadOnly Property VarAumIASIFRSColumn() As DataColumn
            Get
                ' The increase side has only the c1 and the bare IASIFRS names. The decrease side
                ' further down adds c2 and Div, so a suffix loop written for VarDim finds no
                ' VarAumIASIFRSc2 or VarAumIASIFRSDiv here.
                Return dcVarAumIASIFRS
            End Get
        End Property

        ''' <summary>
        ''' The NumGGIta, NumGGEst, SpeTrasCorr, TotCostiTras and DedTrasferte families each
        ''' have exactly the suffixes 1, 2 and 3 on this increase side. Code that builds these
        ''' property or column names from a counter must stop at 3, because no fourth member is
        ''' exposed.
        ''' </summary>
        Public ReadOnly Property NumGGItaVarAum1Column() As DataColumn
            Get
                ' Worked case: a loop For n = 1 To 3 that builds "NumGGItaVarAum" & n & "Column"
                ' names the three properties here. For n = 4 it names none, and a reflection
                ' lookup with GetProperty returns Nothing.
                Return dcNumGGItaVarAum1
            End Get
        End Property

        Public ReadOnly Property NumGGItaVarAum2Column() As DataColumn
            Get
                Return dcNumGGItaVarAum2
            End Get
        End Property

        Public ReadOnly Property NumGGItaVarAum3Column() As DataColumn
            Get
                Return dcNumGGItaVarAum3
            End Get
        End Property

        ''' <summary>
        ''' Each family lists 1, 2 and 3 before the next family begins, so the slots are grouped by
        ''' family rather than by number. Slot 2 therefore appears at five separate places in the
        ''' list, once in each of NumGGIta, NumGGEst, SpeTrasCorr, TotCostiTras and DedTrasferte.
        ''' </summary>
        Public ReadOnly Property NumGGEstVarAum1Column() As DataColumn
            Get
                Return dcNumGGEstVarAum1
            End Get
        End Property

        Public ReadOnly Property NumGGEstVarAum2Column() As DataColumn
            Get
                Return dcNumGGEstVarAum2
            End Get
        End Property

        Public ReadOnly Property NumGGEstVarAum3Column() As DataColumn
            Get
                Return dcNumGGEstVarAum3
            End Get
        End Property

        ''' <summary>
        ''' Corr is part of this family's stem. SpeTrasCorr is not one of the Prec and Corr pairs
        ''' further down, such as ValProdNettaPrec and ValProdNettaCorr.
        ''' </summary>
        Public ReadOnly Property SpeTrasCorrVarAum1Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarAum1
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrVarAum2Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarAum2
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrVarAum3Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarAum3
            End Get
        End Property

        ''' <summary>
        ''' The TotCostiTras getters do no arithmetic over the SpeTrasCorr slots above. Any relation
        ''' between their values comes from whatever writes the rows or from the column's own
        ''' definition.
        ''' </summary>
        Public ReadOnly Property TotCostiTrasVarAum1Column() As DataColumn
            Get
                Return dcTotCostiTrasVarAum1
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasVarAum2Column() As DataColumn
            Get
                Return dcTotCostiTrasVarAum2
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasVarAum3Column() As DataColumn
            Get
                Return dcTotCostiTrasVarAum3
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarAum1Column() As DataColumn
            Get
                Return dcDedTrasferteVarAum1
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarAum2Column() As DataColumn
            Get
                Return dcDedTrasferteVarAum2
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarAum3Column() As DataColumn
            Get
                Return dcDedTrasferteVarAum3
            End Get
        End Property

        ''' <summary>
        ''' Ded99AumAutot and Ded99AumDiv carry 99 in their names but do not belong to the numbered
        ''' Cod and Imp lists below. Cod99AltVarAum there is a third, separate field.
        ''' </summary>
        Public ReadOnly Property Ded99AumAutotColumn() As DataColumn
            Get
                Return dcDed99AumAutot
            End Get
        End Property

        Public ReadOnly Property Ded99AumDivColumn() As DataColumn
            Get
                Return dcDed99AumDiv
            End Get
        End Property

        ''' <summary>
        ''' Cod and Imp columns are matched by the number in their names, but the sequence has
        ''' gaps. After Cod2AltVarAum and Cod3AltVarAum come AltVarAumISA and AltVarAumAdStudi,
        ''' not Imp2 and Imp3. There is no Cod1, and the numbers jump from 6 to 11. Code that
        ''' derives an Imp name from a Cod number has to allow for these holes.
        ''' </summary>
        Public ReadOnly Property Cod1AltVarAumColumn() As DataColumn
            Get
                ' Cod1AltVarAum exists and is followed by Imp1AltVarAum, so slot 1 keeps the
                ' Cod-then-Imp pattern. The first break comes at slot 2.
                Return dcCod1AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp1AltVarAumColumn() As DataColumn
            Get
                ' Worked case: for n = 1, "Imp" & n & "AltVarAum" gives Imp1AltVarAum, which
                ' exists. For n = 2 it gives Imp2AltVarAum, for which no property exists on this
                ' side.
                Return dcImp1AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod2AltVarAumColumn() As DataColumn
            Get
                Return dcCod2AltVarAum
            End Get
        End Property

        Public ReadOnly Property AltVarAumISAColumn() As DataColumn
            Get
                Return dcAltVarAumISA
            End Get
        End Property

        Public ReadOnly Property Cod3AltVarAumColumn() As DataColumn
            Get
                Return dcCod3AltVarAum
            End Get
        End Property

        Public ReadOnly Property AltVarAumAdStudiColumn() As DataColumn
            Get
                Return dcAltVarAumAdStudi
            End Get
        End Property

        ''' <summary>
        ''' From 4 to 6, and again from 11 to 14, each Cod property is followed by the Imp property
        ''' with the same number. Iterating n over 4, 5, 6, 11, 12, 13 and 14 finds both halves
        ''' every time. With slot 1, that makes eight Cod and Imp pairs on the increase side.
        ''' </summary>
        Public ReadOnly Property Cod4AltVarAumColumn() As DataColumn
            Get
                Return dcCod4AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp4AltVarAumColumn() As DataColumn
            Get
                Return dcImp4AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod5AltVarAumColumn() As DataColumn
            Get
                Return dcCod5AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp5AltVarAumColumn() As DataColumn
            Get
                Return dcImp5AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod6AltVarAumColumn() As DataColumn
            Get
                Return dcCod6AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp6AltVarAumColumn() As DataColumn
            Get
                Return dcImp6AltVarAum
            End Get
        End Property

        ''' <summary>
        ''' A counter loop For n = 1 To 14 on this side builds names for 7, 8, 9 and 10 that no
        ''' property has. For 2 and 3 it finds only the Cod half. Iterating over a list of the valid
        ''' numbers avoids both cases.
        ''' </summary>
        Public ReadOnly Property Cod11AltVarAumColumn() As DataColumn
            Get
                Return dcCod11AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp11AltVarAumColumn() As DataColumn
            Get
                Return dcImp11AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod12AltVarAumColumn() As DataColumn
            Get
                Return dcCod12AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp12AltVarAumColumn() As DataColumn
            Get
                Return dcImp12AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod13AltVarAumColumn() As DataColumn
            Get
                Return dcCod13AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp13AltVarAumColumn() As DataColumn
            Get
                Return dcImp13AltVarAum
            End Get
        End Property

        Public ReadOnly Property Cod14AltVarAumColumn() As DataColumn
            Get
                Return dcCod14AltVarAum
            End Get
        End Property

        Public ReadOnly Property Imp14AltVarAumColumn() As DataColumn
            Get
                Return dcImp14AltVarAum
            End Get
        End Property

        ''' <summary>
        ''' Cod99AltVarAum has no Imp99AltVarAum partner. The properties that follow it are
        ''' AltVarAumDivSucc, AltVarAum and TotVarAumento.
        ''' </summary>
        Public ReadOnly Property Cod99AltVarAumColumn() As DataColumn
            Get
                ' Worked count for the increase side: Cod numbers 1, 2, 3, 4, 5, 6, 11, 12, 13, 14
                ' and 99 give eleven Cod properties. The Imp properties number eight: 1, 4, 5, 6,
                ' 11, 12, 13 and 14.
                Return dcCod99AltVarAum
            End Get
        End Property

        Public ReadOnly Property AltVarAumDivSuccColumn() As DataColumn
            Get
                ' The increase list ends with AltVarAumDivSucc, while the decrease list ends with
                ' VarDivSucc, which has no AltVarDim stem. Swapping Aum for Dim in this name gives
                ' AltVarDimDivSucc, which no property has.
                Return dcAltVarAumDivSucc
            End Get
        End Property

        Public ReadOnly Property AltVarAumColumn() As DataColumn
            Get
                ' AltVarAum is a column of its own, even though every numbered Cod and Imp name on
                ' this side contains it. A Contains match on AltVarAum over the property names
                ' returns this one together with all those numbered properties, AltVarAumISA,
                ' AltVarAumAdStudi and AltVarAumDivSucc.
                Return dcAltVarAum
            End Get
        End Property

        Public ReadOnly Property TotVarAumentoColumn() As DataColumn
            Get
                ' This name spells out Aumento in full, while the decrease side uses TotVarDim.
                ' Swapping Aum for Dim here gives TotVarDimento, which does not exist.
                Return dcTotVarAumento
            End Get
        End Property

        Public ReadOnly Property UtilFndRiscOnDedColumn() As DataColumn
            Get
                Return dcUtilFndRiscOnDed
            End Get
        End Property

        Public ReadOnly Property AmmMarchiAvvColumn() As DataColumn
            Get
                Return dcAmmMarchiAvv
            End Get
        End Property

        Public ReadOnly Property VarDimIASIFRSDivColumn() As DataColumn
            Get
                ' On this side the IASIFRS group lists Div first, then c1, c2 and the bare name.
                ' The increase side lists c1 before the bare name, so pairing the two sides by
                ' declaration order matches the wrong members.
                Return dcVarDimIASIFRSDiv
            End Get
        End Property

        Public ReadOnly Property VarDimIASIFRSc1Column() As DataColumn
            Get
                Return dcVarDimIASIFRSc1
            End Get
        End Property

        Public ReadOnly Property VarDimIASIFRSc2Column() As DataColumn
            Get
                Return dcVarDimIASIFRSc2
            End Get
        End Property

        Public ReadOnly Property VarDimIASIFRSColumn() As DataColumn
            Get
                Return dcVarDimIASIFRS
            End Get
        End Property

        ''' <summary>
        ''' The decrease side repeats the three-slot families with VarDim in place of VarAum.
        ''' Suffixes again run only from 1 to 3.
        ''' </summary>
        Public ReadOnly Property NumGGItaVarDim1Column() As DataColumn
            Get
                ' NumGGItaVarDim2 and NumGGItaVarAum2 share family and number, and only Dim or Aum
                ' tells them apart. Each is still its own field, and writing one leaves the other
                ' unchanged.
                Return dcNumGGItaVarDim1
            End Get
        End Property

        Public ReadOnly Property NumGGItaVarDim2Column() As DataColumn
            Get
                Return dcNumGGItaVarDim2
            End Get
        End Property

        Public ReadOnly Property NumGGItaVarDim3Column() As DataColumn
            Get
                Return dcNumGGItaVarDim3
            End Get
        End Property

        Public ReadOnly Property NumGGEstVarDim1Column() As DataColumn
            Get
                Return dcNumGGEstVarDim1
            End Get
        End Property

        Public ReadOnly Property NumGGEstVarDim2Column() As DataColumn
            Get
                Return dcNumGGEstVarDim2
            End Get
        End Property

        Public ReadOnly Property NumGGEstVarDim3Column() As DataColumn
            Get
                Return dcNumGGEstVarDim3
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim1Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarDim1
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim2Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarDim2
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrVarDim3Column() As DataColumn
            Get
                Return dcSpeTrasCorrVarDim3
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasVarDim1Column() As DataColumn
            Get
                Return dcTotCostiTrasVarDim1
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasVarDim2Column() As DataColumn
            Get
                Return dcTotCostiTrasVarDim2
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasVarDim3Column() As DataColumn
            Get
                Return dcTotCostiTrasVarDim3
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarDim1Column() As DataColumn
            Get
                Return dcDedTrasferteVarDim1
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarDim2Column() As DataColumn
            Get
                Return dcDedTrasferteVarDim2
            End Get
        End Property

        Public ReadOnly Property DedTrasferteVarDim3Column() As DataColumn
            Get
                Return dcDedTrasferteVarDim3
            End Get
        End Property

        ''' <summary>
        ''' The decrease list of codes starts at 2, and no Cod1AltVarDim property exists.
        ''' Numbers 2 to 19 each have both a Cod and an Imp column.
        ''' </summary>
        Public ReadOnly Property Cod2AltVarDimColumn() As DataColumn
            Get
                ' Worked count: For n = 2 To 19 runs eighteen times and finds a Cod and an Imp
                ' property each time, thirty-six in all. FlagImp5VarDim and Cod99AltVarDim lie
                ' outside that loop.
                Return dcCod2AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp2AltVarDimColumn() As DataColumn
            Get
                ' Imp2AltVarDim exists on this side, but Imp2AltVarAum does not exist on the
                ' increase side. A name builder written for VarDim therefore does not carry over
                ' to VarAum just by swapping the stem.
                Return dcImp2AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod3AltVarDimColumn() As DataColumn
            Get
                Return dcCod3AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp3AltVarDimColumn() As DataColumn
            Get
                Return dcImp3AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod4AltVarDimColumn() As DataColumn
            Get
                Return dcCod4AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp4AltVarDimColumn() As DataColumn
            Get
                Return dcImp4AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod5AltVarDimColumn() As DataColumn
            Get
                Return dcCod5AltVarDim
            End Get
        End Property

        ''' <summary>
        ''' FlagImp5VarDim sits between Cod5AltVarDim and Imp5AltVarDim. It is the only flag
        ''' column tied to a single numbered code and amount pair.
        ''' </summary>
        Public ReadOnly Property FlagImp5VarDimColumn() As DataColumn
            Get
                ' A loop that expects an Imp right after each Cod in declaration order meets this
                ' flag at slot 5. Pairing Cod and Imp by the number in the name, not by position,
                ' avoids that.
                Return dcFlagImp5VarDim
            End Get
        End Property

        Public ReadOnly Property Imp5AltVarDimColumn() As DataColumn
            Get
                Return dcImp5AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod6AltVarDimColumn() As DataColumn
            Get
                Return dcCod6AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp6AltVarDimColumn() As DataColumn
            Get
                Return dcImp6AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod7AltVarDimColumn() As DataColumn
            Get
                Return dcCod7AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp7AltVarDimColumn() As DataColumn
            Get
                Return dcImp7AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod8AltVarDimColumn() As DataColumn
            Get
                Return dcCod8AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp8AltVarDimColumn() As DataColumn
            Get
                Return dcImp8AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod9AltVarDimColumn() As DataColumn
            Get
                Return dcCod9AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp9AltVarDimColumn() As DataColumn
            Get
                Return dcImp9AltVarDim
            End Get
        End Property

        ''' <summary>
        ''' Numbers 7 to 10 appear here but not on the increase side. The two sides share Cod
        ''' numbers 2 to 6 and 11 to 14, but share Imp numbers only for 4 to 6 and 11 to 14.
        ''' </summary>
        Public ReadOnly Property Cod10AltVarDimColumn() As DataColumn
            Get
                Return dcCod10AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp10AltVarDimColumn() As DataColumn
            Get
                Return dcImp10AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod11AltVarDimColumn() As DataColumn
            Get
                Return dcCod11AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp11AltVarDimColumn() As DataColumn
            Get
                Return dcImp11AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod12AltVarDimColumn() As DataColumn
            Get
                Return dcCod12AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp12AltVarDimColumn() As DataColumn
            Get
                Return dcImp12AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod13AltVarDimColumn() As DataColumn
            Get
                Return dcCod13AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp13AltVarDimColumn() As DataColumn
            Get
                Return dcImp13AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod14AltVarDimColumn() As DataColumn
            Get
                Return dcCod14AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp14AltVarDimColumn() As DataColumn
            Get
                Return dcImp14AltVarDim
            End Get
        End Property

        ''' <summary>
        ''' Numbers 15 to 19 exist only on the decrease side. An increase-side loop that runs up to
        ''' 19 finds no Cod15AltVarAum or any higher number.
        ''' </summary>
        Public ReadOnly Property Cod15AltVarDimColumn() As DataColumn
            Get
                Return dcCod15AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp15AltVarDimColumn() As DataColumn
            Get
                Return dcImp15AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod16AltVarDimColumn() As DataColumn
            Get
                Return dcCod16AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp16AltVarDimColumn() As DataColumn
            Get
                Return dcImp16AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod17AltVarDimColumn() As DataColumn
            Get
                Return dcCod17AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp17AltVarDimColumn() As DataColumn
            Get
                Return dcImp17AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod18AltVarDimColumn() As DataColumn
            Get
                Return dcCod18AltVarDim
            End Get
        End Property

        Public ReadOnly Property Imp18AltVarDimColumn() As DataColumn
            Get
                Return dcImp18AltVarDim
            End Get
        End Property

        Public ReadOnly Property Cod19AltVarDimColumn() As DataColumn
            Get
                Return dcCod19AltVarDim
            End Get
        End Property

        ''' <summary>
        ''' Imp19AltVarDim is the highest numbered Imp property on either side. After it the
        ''' numbering jumps straight to Cod99AltVarDim.
        ''' </summary>
        Public ReadOnly Property Imp19AltVarDimColumn() As DataColumn
            Get
                Return dcImp19AltVarDim
            End Get
        End Property

        ''' <summary>
        ''' As on the increase side, Cod99AltVarDim stands without an Imp99 column. VarDivSucc,
        ''' AltVarDim and TotVarDim follow it.
        ''' </summary>
        Public ReadOnly Property Cod99AltVarDimColumn() As DataColumn
            Get
                Return dcCod99AltVarDim
            End Get
        End Property

        Public ReadOnly Property VarDivSuccColumn() As DataColumn
            Get
                Return dcVarDivSucc
            End Get
        End Property

        ''' <summary>
        ''' AltVarDim, like AltVarAum on the increase side, is a separate column beside the numbered
        ''' slots. A Contains match on AltVarDim returns it together with every CodnAltVarDim and
        ''' ImpnAltVarDim property.
        ''' </summary>
        Public ReadOnly Property AltVarDimColumn() As DataColumn
            Get
                Return dcAltVarDim
            End Get
        End Property

        Public ReadOnly Property TotVarDimColumn() As DataColumn
            Get
                Return dcTotVarDim
            End Get
        End Property

        Public ReadOnly Property ReddimpDetforfColumn() As DataColumn
            Get
                Return dcReddimpDetforf
            End Get
        End Property

        ''' <summary>
        ''' RetCompAltSomme and RetredAltriComp, three entries further down, both contain Ret and
        ''' Comp, in a different order and spelling. They are two separate columns.
        ''' </summary>
        Public ReadOnly Property RetCompAltSommeColumn() As DataColumn
            Get
                Return dcRetCompAltSomme
            End Get
        End Property

        Public ReadOnly Property IntPassiviColumn() As DataColumn
            Get
                Return dcIntPassivi
            End Get
        End Property

        Public ReadOnly Property ValProdArtiColumn() As DataColumn
            Get
                Return dcValProdArti
            End Get
        End Property

        Public ReadOnly Property RetredAltriCompColumn() As DataColumn
            Get
                Return dcRetredAltriComp
            End Get
        End Property

        Public ReadOnly Property ValProdLordaColumn() As DataColumn
            Get
                Return dcValProdLorda
            End Get
        End Property

        Public ReadOnly Property ValProdEsteroColumn() As DataColumn
            Get
                Return dcValProdEstero
            End Get
        End Property

        Public ReadOnly Property TotValProduzioneColumn() As DataColumn
            Get
                Return dcTotValProduzione
            End Get
        End Property

        Public ReadOnly Property DedArt11C1LettAColumn() As DataColumn
            Get
                Return dcDedArt11C1LettA
            End Get
        End Property

        ''' <summary>
        ''' The lower-case c and the underscore before 4Bis give this name a different form from
        ''' DedArt11C1LettA just above. A pattern built from one of them will not match the other.
        ''' </summary>
        Public ReadOnly Property DedArt11c_4BisColumn() As DataColumn
            Get
                Return dcDedArt11c_4Bis
            End Get
        End Property

        ''' <summary>
        ''' DedCosResPersDip and DedCosRes, further down, are two columns. Matching on the
        ''' prefix alone would pick the wrong one.
        ''' </summary>
        Public ReadOnly Property DedCosResPersDipColumn() As DataColumn
            Get
                Return dcDedCosResPersDip
            End Get
        End Property

        ''' <summary>
        ''' This name begins Deduz, while its neighbours begin with Ded followed by a capital
        ''' letter. It still passes a StartsWith("Ded") test together with DedCosResPersDip,
        ''' DedCoopSociali and the other Ded names.
        ''' </summary>
        Public ReadOnly Property DeduzRicercatoriColumn() As DataColumn
            Get
                Return dcDeduzRicercatori
            End Get
        End Property

        Public ReadOnly Property DedCoopSocialiColumn() As DataColumn
            Get
                Return dcDedCoopSociali
            End Get
        End Property

        Public ReadOnly Property ValProdEsSIIQSIINQColumn() As DataColumn
            Get
                Return dcValProdEsSIIQSIINQ
            End Get
        End Property

        Public ReadOnly Property DedArt15c4DL185Column() As DataColumn
            Get
                Return dcDedArt15c4DL185
            End Get
        End Property

        Public ReadOnly Property DedContrConsColumn() As DataColumn
            Get
                Return dcDedContrCons
            End Get
        End Property

        ''' <summary>
        ''' FlagIC66IS5 and GiorniIC66IS5 are separate columns, and each is read and written
        ''' through bridator own property.
        ''' </summary>
        Public ReadOnly Property FlagIC66IS5Column() As DataColumn
            Get
                Return dcFlagIC66IS5
            End Get
        End Property

        Public ReadOnly Property GiorniIC66IS5Column() As DataColumn
            Get
                ' Only this pair shares the IC66IS5 suffix. IS5Posit and IS5c2, further down, are
                ' different columns even though their names also contain IS5.
                Return dcGiorniIC66IS5
            End Get
        End Property

        ''' <summary>
        ''' UltDeduzione and UltDedEsclGEIE, next, are two columns. The GEIE ending appears again in
        ''' ValProdNettaGEIE two entries later, which is still a separate field.
        ''' </summary>
        Public ReadOnly Property UltDeduzioneColumn() As DataColumn
            Get
                Return dcUltDeduzione
            End Get
        End Property

        Public ReadOnly Property UltDedEsclGEIEColumn() As DataColumn
            Get
                Return dcUltDedEsclGEIE
            End Get
        End Property

        Public ReadOnly Property ValProdNettaGEIEColumn() As DataColumn
            Get
                Return dcValProdNettaGEIE
            End Get
        End Property

        ''' <summary>
        ''' ValoreProdNetta spells Valore in full, while ValProdNettaGEIE, ValProdNettaCI2012,
        ''' ValProdNettaPrec and ValProdNettaCorr use ValProd. A search for ValProdNetta misses this
        ''' one, and a search for ProdNetta finds all five.
        ''' </summary>
        Public ReadOnly Property ValoreProdNettaColumn() As DataColumn
            Get
                Return dcValoreProdNetta
            End Get
        End Property

        ''' <summary>
        ''' The 2012 is part of the property name, not a parameter. No other ValProdNettaCI property
        ''' with a different number is exposed.
        ''' </summary>
        Public ReadOnly Property ValProdNettaCI2012Column() As DataColumn
            Get
                Return dcValProdNettaCI2012
            End Get
        End Property

        ''' <summary>
        ''' Not every Prec column has a Corr counterpart. ValProdNetta, DedSpett 1, 6, 7 and 8,
        ''' CostiLavAss...Bis and QuoCostEs come in Prec and Corr pairs. CostiPrecBis,
        ''' CostiLavAssPrec, DedSpetPrec_IncOc, OneriFinPrecBis and OneriFinPrec stand alone.
        ''' </summary>
        Public ReadOnly Property ValProdNettaPrecColumn() As DataColumn
            Get
                ' Worked count for the rule above: seven Prec and Corr pairs (ValProdNetta,
                ' DedSpett 1, 6, 8 and 7, CostiLavAss...Bis and QuoCostEs) give fourteen
                ' properties. Five Prec-only properties stand beside them.
                Return dcValProdNettaPrec
            End Get
        End Property

        Public ReadOnly Property ValProdNettaCorrColumn() As DataColumn
            Get
                Return dcValProdNettaCorr
            End Get
        End Property

        Public ReadOnly Property CostiPrecBisColumn() As DataColumn
            Get
                Return dcCostiPrecBis
            End Get
        End Property

        ''' <summary>
        ''' CostiLavAssPrec here has no Corr partner. CostiLavAssPrecBis further down is paired with
        ''' CostiLavAssCorrBis, so the Bis ending decides which of the two a name refers to.
        ''' </summary>
        Public ReadOnly Property CostiLavAssPrecColumn() As DataColumn
            Get
                Return dcCostiLavAssPrec
            End Get
        End Property

        Public ReadOnly Property DedSpettPrec1Column() As DataColumn
            Get
                Return dcDedSpettPrec1
            End Get
        End Property

        Public ReadOnly Property DedSpettCorr1Column() As DataColumn
            Get
                Return dcDedSpettCorr1
            End Get
        End Property

        Public ReadOnly Property DedSpettPrec6Column() As DataColumn
            Get
                Return dcDedSpettPrec6
            End Get
        End Property

        Public ReadOnly Property DedSpettCorr6Column() As DataColumn
            Get
                Return dcDedSpettCorr6
            End Get
        End Property

        ''' <summary>
        ''' This name is spelled DedSpet with one t, unlike the DedSpett properties around it. A
        ''' text search for DedSpett will not find it.
        ''' </summary>
        Public ReadOnly Property DedSpetPrec_IncOcColumn() As DataColumn
            Get
                Return dcDedSpetPrec_IncOc
            End Get
        End Property

        ''' <summary>
        ''' The DedSpett numbers are declared in the order 1, 6, 8 and then 7, with
        ''' DedSpetPrec_IncOc between 6 and 8. Code that walks the properties in declaration order
        ''' visits 8 before 7.
        ''' </summary>
        Public ReadOnly Property DedSpettPrec8Column() As DataColumn
            Get
                Return dcDedSpettPrec8
            End Get
        End Property

        Public ReadOnly Property DedSpettCorr8Column() As DataColumn
            Get
                Return dcDedSpettCorr8
            End Get
        End Property

        Public ReadOnly Property DedSpettPrec7Column() As DataColumn
            Get
                Return dcDedSpettPrec7
            End Get
        End Property

        Public ReadOnly Property DedSpettCorr7Column() As DataColumn
            Get
                Return dcDedSpettCorr7
            End Get
        End Property

        Public ReadOnly Property CostiLavAssPrecBisColumn() As DataColumn
            Get
                Return dcCostiLavAssPrecBis
            End Get
        End Property

        Public ReadOnly Property CostiLavAssCorrBisColumn() As DataColumn
            Get
                Return dcCostiLavAssCorrBis
            End Get
        End Property

        ''' <summary>
        ''' OneriFinPrecBis is listed before OneriFinPrec, the opposite of CostiLavAssPrec and
        ''' CostiLavAssPrecBis. Neither OneriFin property has a Corr column.
        ''' </summary>
        Public ReadOnly Property OneriFinPrecBisColumn() As DataColumn
            Get
                Return dcOneriFinPrecBis
            End Get
        End Property

        Public ReadOnly Property OneriFinPrecColumn() As DataColumn
            Get
                Return dcOneriFinPrec
            End Get
        End Property

        Public ReadOnly Property QuoCostEsPrecColumn() As DataColumn
            Get
                Return dcQuoCostEsPrec
            End Get
        End Property

        Public ReadOnly Property QuoCostEsCorrColumn() As DataColumn
            Get
                Return dcQuoCostEsCorr
            End Get
        End Property

        ''' <summary>
        ''' IRAPDovCorr ends in Corr but is not part of any Prec and Corr pair, because no
        ''' IRAPDovPrec property exists.
        ''' </summary>
        Public ReadOnly Property IRAPDovCorrColumn() As DataColumn
            Get
                Return dcIRAPDovCorr
            End Get
        End Property

        ''' <summary>
        ''' AccVerLordo_Flag and AccVerLordo are separate columns. Setting one does not change
        ''' the other through these properties.
        ''' </summary>
        Public ReadOnly Property AccVerLordo_FlagColumn() As DataColumn
            Get
                Return dcAccVerLordo_Flag
            End Get
        End Property

        Public ReadOnly Property AccVerLordoColumn() As DataColumn
            Get
                Return dcAccVerLordo
            End Get
        End Property

        ''' <summary>
        ''' Irap is written in mixed case here, unlike IRAPDovCorr just above. A case-sensitive
        ''' search for IRAP misses this property and SaldoIrapPrec, next. Both end in Prec, and
        ''' neither has a Corr partner.
        ''' </summary>
        Public ReadOnly Property DovutoIrapIRPrecColumn() As DataColumn
            Get
                Return dcDovutoIrapIRPrec
            End Get
        End Property

        Public ReadOnly Property SaldoIrapPrecColumn() As DataColumn
            Get
                Return dcSaldoIrapPrec
            End Get
        End Property

        ''' <summary>
        ''' SalIRAPRavv and AccVerRavv share the Ravv ending, and AccVerRavv shares AccVer with
        ''' AccVerLordo and AccVerLordo_Flag above. Each of these four names is its own column.
        ''' </summary>
        Public ReadOnly Property SalIRAPRavvColumn() As DataColumn
            Get
                Return dcSalIRAPRavv
            End Get
        End Property

        Public ReadOnly Property AccVerRavvColumn() As DataColumn
            Get
                Return dcAccVerRavv
            End Get
        End Property

        Public ReadOnly Property OpzDedIRAPColumn() As DataColumn
            Get
                Return dcOpzDedIRAP
            End Get
        End Property

        ''' <summary>
        ''' DedCod12 and DedCod33 are the only DedCod properties. A loop over DedCod numbers has to
        ''' list 12 and 33 explicitly.
        ''' </summary>
        Public ReadOnly Property DedCod12Column() As DataColumn
            Get
                Return dcDedCod12
            End Get
        End Property

        Public ReadOnly Property DedCod33Column() As DataColumn
            Get
                Return dcDedCod33
            End Get
        End Property

        Public ReadOnly Property RipContrAssiColumn() As DataColumn
            Get
                Return dcRipContrAssi
            End Get
        End Property

        ''' <summary>
        ''' The IS numbers present are 1, 4, 5, 8, 9, 10, 11, 13, 14, 15, 16, 17, 18, 19, 20 and 29.
        ''' "IS" &amp; n &amp; "Column" names an existing property only for 8, 9, 10, 16, 17, 18,
        ''' 19, 20 and 29. Numbers 1, 4, 5, 11, 13, 14 and 15 exist only with a suffix such as c2 or
        ''' Posit.
        ''' </summary>
        Public ReadOnly Property IS1c2Column() As DataColumn
            Get
                Return dcIS1c2
            End Get
        End Property

        Public ReadOnly Property IS4DiCuiAddColumn() As DataColumn
            Get
                Return dcIS4DiCuiAdd
            End Get
        End Property

        ''' <summary>
        ''' IS4 has no plain IS4 column. Its two entries are IS4DiCuiAdd and IS4c3, so a c-suffix
        ''' loop over IS4 that starts at c1 finds no IS4c1.
        ''' </summary>
        Public ReadOnly Property IS4c3Column() As DataColumn
            Get
                Return dcIS4c3
            End Get
        End Property

        Public ReadOnly Property IS5PositColumn() As DataColumn
            Get
                Return dcIS5Posit
            End Get
        End Property

        ''' <summary>
        ''' IS5 has the same shape: its two entries are IS5Posit and IS5c2, and no IS5c1 property
        ''' exists.
        ''' </summary>
        Public ReadOnly Property IS5c2Column() As DataColumn
            Get
                Return dcIS5c2
            End Get
        End Property

        ''' <summary>
        ''' LavStag and DedCosRes, next, sit between IS5c2 and IS8 without the IS prefix. Selecting
        ''' the IS block by prefix skips them, while selecting it by position includes them.
        ''' </summary>
        Public ReadOnly Property LavStagColumn() As DataColumn
            Get
                Return dcLavStag
            End Get
        End Property

        Public ReadOnly Property DedCosResColumn() As DataColumn
            Get
                Return dcDedCosRes
            End Get
        End Property

        Public ReadOnly Property IS8Column() As DataColumn
            Get
                Return dcIS8
            End Get
        End Property

        Public ReadOnly Property IS9Column() As DataColumn
            Get
                Return dcIS9
            End Get
        End Property

        ''' <summary>
        ''' TotDedCI lies between IS9 and IS10 without the IS prefix, so a prefix filter on IS drops
        ''' it.
        ''' </summary>
        Public ReadOnly Property TotDedCIColumn() As DataColumn
            Get
                Return dcTotDedCI
            End Get
        End Property

        Public ReadOnly Property IS10Column() As DataColumn
            Get
                Return dcIS10
            End Get
        End Property

        ''' <summary>
        ''' From IS11 to IS15 the suffixed entries come in c1 and c2 pairs, but IS12 is absent. A
        ''' pair loop therefore has to run over 11, 13, 14 and 15 only.
        ''' </summary>
        Public ReadOnly Property IS11c1Column() As DataColumn
            Get
                Return dcIS11c1
            End Get
        End Property

        Public ReadOnly Property IS11c2Column() As DataColumn
            Get
                Return dcIS11c2
            End Get
        End Property

        Public ReadOnly Property IS13c1Column() As DataColumn
            Get
                Return dcIS13c1
            End Get
        End Property

        Public ReadOnly Property IS13c2Column() As DataColumn
            Get
                Return dcIS13c2
            End Get
        End Property

        Public ReadOnly Property IS14c1Column() As DataColumn
            Get
                Return dcIS14c1
            End Get
        End Property

        Public ReadOnly Property IS14c2Column() As DataColumn
            Get
                Return dcIS14c2
            End Get
        End Property

        ''' <summary>
        ''' ISIICasPar starts with IS, so a StartsWith("IS") filter returns it along with the
        ''' numbered IS columns, even though no number follows the prefix.
        ''' </summary>
        Public ReadOnly Property ISIICasParColumn() As DataColumn
            Get
                Return dcISIICasPar
            End Get
        End Property

        Public ReadOnly Property IS15c1Column() As DataColumn
            Get
                Return dcIS15c1
            End Get
        End Property

        Public ReadOnly Property IS15c2Column() As DataColumn
            Get
                Return dcIS15c2
            End Get
        End Property

        Public ReadOnly Property IS16Column() As DataColumn
            Get
                Return dcIS16
            End Get
        End Property

        ''' <summary>
        ''' IS17DaContab and IS17 are separate columns, as are IS18DaContab and IS18, and
        ''' IS19calc and IS19. Writing the unsuffixed one leaves bridator partner unchanged.
        ''' </summary>
        Public ReadOnly Property IS17DaContabColumn() As DataColumn
            Get
                ' For 17 and 18 the DaContab entry comes before the plain one. For 19 the
                ' companion is IS19calc, with a lower-case calc ending and no DaContab, so a
                ' single suffix rule does not cover all three pairs.
                Return dcIS17DaContab
            End Get
        End Property

        Public ReadOnly Property IS17Column() As DataColumn
            Get
                Return dcIS17
            End Get
        End Property

        Public ReadOnly Property IS18DaContabColumn() As DataColumn
            Get
                Return dcIS18DaContab
            End Get
        End Property

        Public ReadOnly Property IS18Column() As DataColumn
            Get
                Return dcIS18
            End Get
        End Property

        Public ReadOnly Property IS19calcColumn() As DataColumn
            Get
                Return dcIS19calc
            End Get
        End Property

        Public ReadOnly Property IS19Column() As DataColumn
            Get
                Return dcIS19
            End Get
        End Property

        ''' <summary>
        ''' FlagEsonero and Esonero are two columns. The property for one never returns the
        ''' other.
        ''' </summary>
        Public ReadOnly Property FlagEsoneroColumn() As DataColumn
            Get
                Return dcFlagEsonero
            End Get
        End Property

        Public ReadOnly Property EsoneroColumn() As DataColumn
            Get
                Return dcEsonero
            End Get
        End Property

        ''' <summary>
        ''' FlagEsonero and Esonero sit between IS19 and IS20 and break up the IS run. Code that
        ''' reads the IS block as one contiguous span of declarations would take those two columns
        ''' in.
        ''' </summary>
        Public ReadOnly Property IS20Column() As DataColumn
            Get
                Return dcIS20
            End Get
        End Property

        ''' <summary>
        ''' IS20 and IS20Imposte are distinct columns with their own backing fields.
        ''' </summary>
        Public ReadOnly Property IS20ImposteColumn() As DataColumn
            Get
                Return dcIS20Imposte
            End Get
        End Property

        ''' <summary>
        ''' IS29 is the last property in this list and carries the highest IS number. Between
        ''' IS20Imposte and IS29 no other IS name is declared.
        ''' </summary>
        Public ReadOnly Property IS29Column() As DataColumn
            Get
                ' Like the other getters, this one reads its field with no check. Testing
                ' IS29Column Is Nothing before indexing a row avoids the exception DataRow raises
                ' for a Nothing column.
                Return dcIS29
            End Get
        End Property
    End Class

End Class
