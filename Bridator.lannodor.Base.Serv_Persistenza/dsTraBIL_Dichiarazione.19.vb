Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every accessor below returns bridator backing field directly, with no lookup by column name,
        ''' so repeated calls give the same DataColumn instance and cost nothing. A getter returns
        ''' Nothing while bridator field is unassigned. Read these only after the table's columns have
        ''' been created. ReadOnly stops callers from swapping in another column, but the returned
        ''' DataColumn is still mutable. Renaming it or changing bridator DataType changes the schema for
        ''' every user of this table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Passing this instance to a DataRow indexer addresses the column without matching
                ' on bridator name. The DataRow.Item(DataColumn) overload rejects a column that belongs
                ' to another table, so a column taken from one table instance cannot index rows of
                ' a different instance.
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                ' A cell read through this column comes back as Object. When the cell is empty it
                ' holds DBNull.Value, so a direct cast to a value type throws unless
                ' DataRow.IsNull is checked first with this same column.
                Return Me.dcDataVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' Passing this column with DataRowVersion.Original to the DataRow indexer reads
                ' the value as it stood before the last edit. Callers can then compare old and new
                ' values without looking the column up by name.
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic identifiers ignore case, so a new accessor named FlagColumn would collide
        ''' with FLAGColumn. Keep new names distinct beyond letter case.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' DataTable.Select needs the column name as text in its filter. Taking
                ' FlagEditColumn.ColumnName, rather than writing a literal, keeps the filter in
                ' step if the column is renamed.
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' The getter returns its field as is, so the result can serve as a dictionary key.
                ' It can also be compared with Is against DataTable.Columns entries to find which
                ' accessor a column belongs to.
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' ChiaveCustom and ChiavePadre share the Chiave stem, so a prefix search on Chiave
                ' returns both. Neither getter touches DataTable.PrimaryKey or any DataRelation;
                ' each only returns the column object.
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' The first fixed-asset block comes in triples of Costo, FAmmo and FSval for indexes 1 to
        ''' 7. Index 6 breaks the pattern, so code that builds these accessor names in a loop cannot
        ''' assume all three exist for every index.
        ''' </summary>
        Public ReadOnly Property CostoBI1Column() As DataColumn
            Get
                ' Names in this block are prefix plus BI plus digit, so "Costo" & "BI" & 1 gives
                ' CostoBI1. DataTable.Columns returns Nothing for a name no column has, so a loop
                ' that builds FAmmoBI6 must test the result before using it.
                Return Me.dcCostoBI1
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI1Column() As DataColumn
            Get
                ' Inside each index the order is Costo, FAmmo, FSval. Accessor k of index n sits
                ' at 3 × (n − 1) + k for indexes 1 to 6, and one place earlier for index 7 because
                ' FAmmoBI6 is absent. Example: FSvalBI7 is 3 × 6 + 3 − 1 = 20, the last.
                Return Me.dcFAmmoBI1
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI1Column() As DataColumn
            Get
                Return Me.dcFSvalBI1
            End Get
        End Property
        
        Public ReadOnly Property CostoBI2Column() As DataColumn
            Get
                ' Index 2 repeats index 1 with only the digit changed. CostoBI1 and CostoBI2
                ' differ in one character, so a typo in the digit quietly addresses another index
                ' instead of failing to compile.
                Return Me.dcCostoBI2
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI2Column() As DataColumn
            Get
                Return Me.dcFAmmoBI2
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI2Column() As DataColumn
            Get
                Return Me.dcFSvalBI2
            End Get
        End Property
        
        Public ReadOnly Property CostoBI3Column() As DataColumn
            Get
                Return Me.dcCostoBI3
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI3Column() As DataColumn
            Get
                Return Me.dcFAmmoBI3
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI3Column() As DataColumn
            Get
                Return Me.dcFSvalBI3
            End Get
        End Property
        
        Public ReadOnly Property CostoBI4Column() As DataColumn
            Get
                Return Me.dcCostoBI4
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI4Column() As DataColumn
            Get
                Return Me.dcFAmmoBI4
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI4Column() As DataColumn
            Get
                Return Me.dcFSvalBI4
            End Get
        End Property
        
        Public ReadOnly Property CostoBI5Column() As DataColumn
            Get
                ' CostoBI5 is position 3 × 4 + 1 = 13 in this block, the last index before the gap
                ' at 6.
                Return Me.dcCostoBI5
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI5Column() As DataColumn
            Get
                Return Me.dcFAmmoBI5
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI5Column() As DataColumn
            Get
                Return Me.dcFSvalBI5
            End Get
        End Property
        
        Public ReadOnly Property CostoBI6Column() As DataColumn
            Get
                ' CostoBI6 is the 16th accessor of this block. It is the first one after five
                ' complete triples, which fill 3 × 5 = 15 places.
                Return Me.dcCostoBI6
            End Get
        End Property
        
        ''' <summary>
        ''' No FAmmoBI6Column is declared, so FSvalBI6 directly follows CostoBI6. A loop over
        ''' indexes 1 to 7 has to skip FAmmo at index 6.
        ''' </summary>
        Public ReadOnly Property FSvalBI6Column() As DataColumn
            Get
                Return Me.dcFSvalBI6
            End Get
        End Property
        
        Public ReadOnly Property CostoBI7Column() As DataColumn
            Get
                ' CostoBI7 is the 18th accessor, not the 19th, because FAmmoBI6 is missing. Code
                ' that indexes this block by position is off by one from here on.
                Return Me.dcCostoBI7
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBI7Column() As DataColumn
            Get
                ' FAmmoBI7 is position 19, one earlier than the 3 × 6 + 2 = 20 the full pattern
                ' would give.
                Return Me.dcFAmmoBI7
            End Get
        End Property
        
        Public ReadOnly Property FSvalBI7Column() As DataColumn
            Get
                Return Me.dcFSvalBI7
            End Get
        End Property
        
        ''' <summary>
        ''' The BII triples run for indexes 1 to 5, in the same Costo, FAmmo, FSval order as the BI
        ''' triples. Index 5 is short in the same way that BI index 6 is.
        ''' </summary>
        Public ReadOnly Property CostoBII1Column() As DataColumn
            Get
                ' A StartsWith test on CostoBI also matches CostoBII1 to CostoBII5. A prefix
                ' search meant for the BI triples must therefore require a digit right after BI.
                Return Me.dcCostoBII1
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBII1Column() As DataColumn
            Get
                ' In the BII block, accessor k of index n sits at 3 × (n − 1) + k, and the block
                ' holds 14 accessors. Example: FSvalBII5 is 3 × 4 + 3 − 1 = 14, one less than the
                ' pattern because FAmmoBII5 is missing.
                Return Me.dcFAmmoBII1
            End Get
        End Property
        
        Public ReadOnly Property FSvalBII1Column() As DataColumn
            Get
                Return Me.dcFSvalBII1
            End Get
        End Property
        
        Public ReadOnly Property CostoBII2Column() As DataColumn
            Get
                ' CostoBII2 is position 3 × 1 + 1 = 4 in the BII block, the same offset CostoBI2
                ' has in the BI block.
                Return Me.dcCostoBII2
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBII2Column() As DataColumn
            Get
                Return Me.dcFAmmoBII2
            End Get
        End Property
        
        Public ReadOnly Property FSvalBII2Column() As DataColumn
            Get
                Return Me.dcFSvalBII2
            End Get
        End Property
        
        Public ReadOnly Property CostoBII3Column() As DataColumn
            Get
                ' Apart from the extra I, the BII names match the BI names. CostoBII3 and CostoBI3
                ' are distinct accessors that a search-and-replace on BI can easily mix up.
                Return Me.dcCostoBII3
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBII3Column() As DataColumn
            Get
                Return Me.dcFAmmoBII3
            End Get
        End Property
        
        Public ReadOnly Property FSvalBII3Column() As DataColumn
            Get
                Return Me.dcFSvalBII3
            End Get
        End Property
        
        Public ReadOnly Property CostoBII4Column() As DataColumn
            Get
                Return Me.dcCostoBII4
            End Get
        End Property
        
        Public ReadOnly Property FAmmoBII4Column() As DataColumn
            Get
                Return Me.dcFAmmoBII4
            End Get
        End Property
        
        Public ReadOnly Property FSvalBII4Column() As DataColumn
            Get
                Return Me.dcFSvalBII4
            End Get
        End Property
        
        Public ReadOnly Property CostoBII5Column() As DataColumn
            Get
                ' CostoBII5 is the 13th accessor of this block. The next is FSvalBII5 because
                ' FAmmoBII5 is not declared.
                Return Me.dcCostoBII5
            End Get
        End Property
        
        ''' <summary>
        ''' No FAmmoBII5Column is declared, so index 5 here has only Costo and FSval.
        ''' </summary>
        Public ReadOnly Property FSvalBII5Column() As DataColumn
            Get
                Return Me.dcFSvalBII5
            End Get
        End Property
        
        ''' <summary>
        ''' BIIITot, BTot, CTot and TotAttivo are plain columns. None of these getters derives them
        ''' from other columns, so they hold only what was written into them.
        ''' </summary>
        Public ReadOnly Property BIIITotColumn() As DataColumn
            Get
                ' BIIITot has no indexed siblings. No BIII1 or CostoBIII accessor exists in this
                ' class, so this total has no detail block to pair with, unlike BI and BII.
                Return Me.dcBIIITot
            End Get
        End Property
        
        Public ReadOnly Property BTotColumn() As DataColumn
            Get
                ' BTot, CTot and BIIITot put Tot last, while TotAttivo puts it first. A search for
                ' names ending in Tot also returns the RivalTot, AmmoTot and SvalTot columns of
                ' the BI sets, and it misses TotAttivo.
                Return Me.dcBTot
            End Get
        End Property
        
        Public ReadOnly Property CTotColumn() As DataColumn
            Get
                Return Me.dcCTot
            End Get
        End Property
        
        Public ReadOnly Property TotAttivoColumn() As DataColumn
            Get
                Return Me.dcTotAttivo
            End Get
        End Property
        
        ''' <summary>
        ''' The filler accessors are declared in the order 04 to 09, then 12, then 10 and 11.
        ''' Property declaration order has no effect on column ordinals or on what each getter
        ''' returns, so these can be reordered safely.
        ''' </summary>
        Public ReadOnly Property FILLER04Column() As DataColumn
            Get
                ' Filler names carry a two-digit number, so a loop that builds them must pad with
                ' i.ToString("00"). Without the padding, 4 becomes FILLER4, for which no accessor
                ' exists.
                Return Me.dcFILLER04
            End Get
        End Property
        
        Public ReadOnly Property FILLER05Column() As DataColumn
            Get
                Return Me.dcFILLER05
            End Get
        End Property
        
        Public ReadOnly Property FILLER06Column() As DataColumn
            Get
                ' FILLER06 follows the same two-digit form. "FILLER" & 6 without padding would
                ' name FILLER6 and find nothing.
                Return Me.dcFILLER06
            End Get
        End Property
        
        Public ReadOnly Property FILLER07Column() As DataColumn
            Get
                Return Me.dcFILLER07
            End Get
        End Property
        
        Public ReadOnly Property FILLER08Column() As DataColumn
            Get
                Return Me.dcFILLER08
            End Get
        End Property
        
        Public ReadOnly Property FILLER09Column() As DataColumn
            Get
                ' A loop For i = 4 To 12 with two-digit padding visits nine names, FILLER04 to
                ' FILLER12. Each of them has an accessor here, whatever the declaration order.
                Return Me.dcFILLER09
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER12 sits ahead of FILLER10 and FILLER11. Code that addresses fillers through these
        ''' properties does not depend on that position.
        ''' </summary>
        Public ReadOnly Property FILLER12Column() As DataColumn
            Get
                ' FILLER12 is the seventh filler accessor declared, though it carries the highest
                ' number of the nine.
                Return Me.dcFILLER12
            End Get
        End Property
        
        Public ReadOnly Property FILLER10Column() As DataColumn
            Get
                Return Me.dcFILLER10
            End Get
        End Property
        
        Public ReadOnly Property FILLER11Column() As DataColumn
            Get
                Return Me.dcFILLER11
            End Get
        End Property
        
        ''' <summary>
        ''' The CII columns come in matching Entro and Oltre pairs with the suffixes A, Imp and
        ''' Altri, three on each side. Adding a suffix to one side without the other breaks code
        ''' that walks the pairs by suffix.
        ''' </summary>
        Public ReadOnly Property CIIEntroAColumn() As DataColumn
            Get
                ' Swapping Entro for Oltre in a name gives its counterpart, so CIIEntroImp pairs
                ' with CIIOltreImp. The three Entro accessors come first, then the three Oltre
                ' ones in the same suffix order.
                Return Me.dcCIIEntroA
            End Get
        End Property
        
        Public ReadOnly Property CIIEntroImpColumn() As DataColumn
            Get
                Return Me.dcCIIEntroImp
            End Get
        End Property
        
        Public ReadOnly Property CIIEntroAltriColumn() As DataColumn
            Get
                ' CIIEntroAltri is the last Entro member. The Oltre side repeats the A, Imp, Altri
                ' order from the next accessor.
                Return Me.dcCIIEntroAltri
            End Get
        End Property
        
        Public ReadOnly Property CIIOltreAColumn() As DataColumn
            Get
                ' CIIOltreA is the fourth accessor of the pair group. With three suffixes, Oltre
                ' member k sits at position 3 + k.
                Return Me.dcCIIOltreA
            End Get
        End Property
        
        Public ReadOnly Property CIIOltreImpColumn() As DataColumn
            Get
                Return Me.dcCIIOltreImp
            End Get
        End Property
        
        Public ReadOnly Property CIIOltreAltriColumn() As DataColumn
            Get
                Return Me.dcCIIOltreAltri
            End Get
        End Property
        
        ''' <summary>
        ''' CII5terRipDa has no Entro or Oltre counterpart. It stands outside the paired set.
        ''' </summary>
        Public ReadOnly Property CII5terRipDaColumn() As DataColumn
            Get
                ' CII5terRipDa starts with CII but not with CIIEntro or CIIOltre. A prefix test on
                ' CII returns seven accessors, while a walk over the pairs by suffix covers only
                ' six.
                Return Me.dcCII5terRipDa
            End Get
        End Property
        
        Public ReadOnly Property IntroNotaColumn() As DataColumn
            Get
                ' IntroNota is a prefix of IntroNotaAtti, declared further down, so
                ' StartsWith("IntroNota") returns both accessors.
                Return Me.dcIntroNota
            End Get
        End Property
        
        ''' <summary>
        ''' IncludiMutuaColumn is not declared next to CalcMutua and TipoMutua. It appears further
        ''' down, after IntroNotaAtti, so search by name rather than by neighbourhood.
        ''' </summary>
        Public ReadOnly Property CalcMutuaColumn() As DataColumn
            Get
                ' No getter here checks CalcMutua against TipoMutua or IncludiMutua. Any rule
                ' tying the three together is not applied by these accessors.
                Return Me.dcCalcMutua
            End Get
        End Property
        
        Public ReadOnly Property TipoMutuaColumn() As DataColumn
            Get
                ' TipoMutua, CalcMutua and IncludiMutua all end in Mutua, so a suffix search on
                ' Mutua returns all three, wherever they are declared.
                Return Me.dcTipoMutua
            End Get
        End Property
        
        ''' <summary>
        ''' The following columns are grouped by suffix: _Consu, _Lavo, _Confe, _Agri and _Servi.
        ''' Each group closes with a Prevale column of the same suffix. _Agri has two Prevale
        ''' columns, and Prevale_Miste belongs to none of the groups.
        ''' </summary>
        Public ReadOnly Property RicaSoci_ConsuColumn() As DataColumn
            Get
                ' Group sizes differ: _Consu 3, _Lavo 4, _Confe 3, _Agri 7, _Servi 3, and
                ' Prevale_Miste alone, 21 in all. Splitting a name at the underscore gives the
                ' group, but Q_BI1 also contains an underscore, and the split would give BI1
                ' there.
                Return Me.dcRicaSoci_Consu
            End Get
        End Property
        
        Public ReadOnly Property RicaVend_ConsuColumn() As DataColumn
            Get
                Return Me.dcRicaVend_Consu
            End Get
        End Property
        
        Public ReadOnly Property Prevale_ConsuColumn() As DataColumn
            Get
                ' Prevale_ & suffix gives the right accessor for Consu, Lavo, Confe, Servi and
                ' Miste. For Agri it gives Prevale_Agri, which has no accessor.
                Return Me.dcPrevale_Consu
            End Get
        End Property
        
        Public ReadOnly Property CostoSoci_LavoColumn() As DataColumn
            Get
                ' CostoSoci_Lavo shares the CostoSoci stem with CostoSoci_Servi. Only the suffix
                ' tells them apart, so a search by stem alone returns members of both groups.
                Return Me.dcCostoSoci_Lavo
            End Get
        End Property
        
        Public ReadOnly Property OneriSoc_LavoColumn() As DataColumn
            Get
                Return Me.dcOneriSoc_Lavo
            End Get
        End Property
        
        Public ReadOnly Property AltriCosti_LavoColumn() As DataColumn
            Get
                Return Me.dcAltriCosti_Lavo
            End Get
        End Property
        
        Public ReadOnly Property Prevale_LavoColumn() As DataColumn
            Get
                ' Three accessors precede Prevale_Lavo, while two precede the Prevale column in
                ' _Consu, _Confe and _Servi. Code that assumes a fixed group width will misplace
                ' the _Lavo members.
                Return Me.dcPrevale_Lavo
            End Get
        End Property
        
        Public ReadOnly Property CostoMate_ConfeColumn() As DataColumn
            Get
                Return Me.dcCostoMate_Confe
            End Get
        End Property
        
        Public ReadOnly Property CostoPri_ConfeColumn() As DataColumn
            Get
                ' CostoPri_Confe and CostoMate_Confe share the Costo stem with CostoSoci_Lavo and
                ' CostoSer_Servi. The part after the underscore, not the stem, tells which group a
                ' column is in.
                Return Me.dcCostoPri_Confe
            End Get
        End Property
        
        Public ReadOnly Property Prevale_ConfeColumn() As DataColumn
            Get
                Return Me.dcPrevale_Confe
            End Get
        End Property
        
        ''' <summary>
        ''' Stampa_Agri opens the _Agri group. After it come a Qua pair and a Val pair of Conf and
        ''' Tota columns, each pair followed by bridator own Prevale column: PrevaleQua_Agri and
        ''' PrevaleVal_Agri.
        ''' </summary>
        Public ReadOnly Property Stampa_AgriColumn() As DataColumn
            Get
                ' Stampa_Agri has no Qua or Val counterpart. It is the only _Agri member that a
                ' Qua-to-Val name swap leaves unmatched.
                Return Me.dcStampa_Agri
            End Get
        End Property
        
        Public ReadOnly Property QuaConf_AgriColumn() As DataColumn
            Get
                ' The Qua and Val halves mirror each other. Swapping Qua for Val turns
                ' QuaConf_Agri into ValConf_Agri, and PrevaleQua_Agri into PrevaleVal_Agri.
                Return Me.dcQuaConf_Agri
            End Get
        End Property
        
        Public ReadOnly Property QuaTota_AgriColumn() As DataColumn
            Get
                Return Me.dcQuaTota_Agri
            End Get
        End Property
        
        Public ReadOnly Property PrevaleQua_AgriColumn() As DataColumn
            Get
                ' PrevaleQua_Agri is the fourth _Agri accessor and closes the Qua half.
                Return Me.dcPrevaleQua_Agri
            End Get
        End Property
        
        Public ReadOnly Property ValConf_AgriColumn() As DataColumn
            Get
                Return Me.dcValConf_Agri
            End Get
        End Property
        
        Public ReadOnly Property ValTota_AgriColumn() As DataColumn
            Get
                Return Me.dcValTota_Agri
            End Get
        End Property
        
        Public ReadOnly Property PrevaleVal_AgriColumn() As DataColumn
            Get
                ' PrevaleVal_Agri is the seventh and last _Agri accessor. The group runs Stampa,
                ' QuaConf, QuaTota, PrevaleQua, ValConf, ValTota, PrevaleVal.
                Return Me.dcPrevaleVal_Agri
            End Get
        End Property
        
        Public ReadOnly Property CostoSoci_ServiColumn() As DataColumn
            Get
                Return Me.dcCostoSoci_Servi
            End Get
        End Property
        
        Public ReadOnly Property CostoSer_ServiColumn() As DataColumn
            Get
                ' _Servi has the same shape as _Consu and _Confe: two accessors, then one Prevale
                ' column.
                Return Me.dcCostoSer_Servi
            End Get
        End Property
        
        Public ReadOnly Property Prevale_ServiColumn() As DataColumn
            Get
                Return Me.dcPrevale_Servi
            End Get
        End Property
        
        ''' <summary>
        ''' Prevale_Miste has no source columns with a _Miste suffix among these accessors.
        ''' </summary>
        Public ReadOnly Property Prevale_MisteColumn() As DataColumn
            Get
                ' Prevale_ & "Miste" reaches this accessor. A loop over source suffixes never
                ' does, because no other name ends in _Miste.
                Return Me.dcPrevale_Miste
            End Get
        End Property
        
        Public ReadOnly Property IntroNotaAttiColumn() As DataColumn
            Get
                ' IntroNotaAtti is declared after the groups rather than next to IntroNota. A
                ' lookup by name finds it either way.
                Return Me.dcIntroNotaAtti
            End Get
        End Property
        
        Public ReadOnly Property IncludiMutuaColumn() As DataColumn
            Get
                ' IncludiMutua shares the Includi prefix with IncludiRival, IncludiBI1Dett and
                ' IncludiBI2Dett. StartsWith("Includi") returns all four.
                Return Me.dcIncludiMutua
            End Get
        End Property
        
        ''' <summary>
        ''' The A group declares AII, AParteDaRich and AI, then their Var counterparts in the same
        ''' order. AI comes after AII here, so rely on names, not on position, to pair them.
        ''' </summary>
        Public ReadOnly Property IntroAColumn() As DataColumn
            Get
                ' IntroA opens the A group. Then come AII, AParteDaRich and AI, their three Var
                ' forms, and CommentoA, eight accessors in all.
                Return Me.dcIntroA
            End Get
        End Property
        
        Public ReadOnly Property AIIColumn() As DataColumn
            Get
                ' StartsWith("AI") matches AI, AII, AIVar and AIIVar, four names, so AI cannot be
                ' singled out by prefix. Compare whole names instead.
                Return Me.dcAII
            End Get
        End Property
        
        Public ReadOnly Property AParteDaRichColumn() As DataColumn
            Get
                Return Me.dcAParteDaRich
            End Get
        End Property
        
        Public ReadOnly Property AIColumn() As DataColumn
            Get
                ' AI is declared after AII and AParteDaRich. A text sort puts AI before AII, so
                ' sorted order and declaration order disagree here.
                Return Me.dcAI
            End Get
        End Property
        
        Public ReadOnly Property AIIVarColumn() As DataColumn
            Get
                ' Each Var name is its base name plus Var: AII gives AIIVar, AI gives AIVar and
                ' AParteDaRich gives AParteDaRichVar.
                Return Me.dcAIIVar
            End Get
        End Property
        
        Public ReadOnly Property AParteDaRichVarColumn() As DataColumn
            Get
                Return Me.dcAParteDaRichVar
            End Get
        End Property
        
        Public ReadOnly Property AIVarColumn() As DataColumn
            Get
                Return Me.dcAIVar
            End Get
        End Property
        
        Public ReadOnly Property CommentoAColumn() As DataColumn
            Get
                ' CommentoA closes the A group. CommentoBI and CommentoImmoImm further down follow
                ' the same Commento-plus-section pattern.
                Return Me.dcCommentoA
            End Get
        End Property
        
        Public ReadOnly Property IntroImmoColumn() As DataColumn
            Get
                ' IntroImmo is a prefix of IntroImmoimm and IntroImmoMat, so
                ' StartsWith("IntroImmo") returns three accessors. IntroMovImmo is not among them.
                Return Me.dcIntroImmo
            End Get
        End Property
        
        Public ReadOnly Property IntroMovImmoColumn() As DataColumn
            Get
                ' IntroMovImmo places Mov before Immo, so only a search for Immo anywhere in the
                ' name catches it together with the other Immo columns.
                Return Me.dcIntroMovImmo
            End Get
        End Property
        
        Public ReadOnly Property IntroImmoimmColumn() As DataColumn
            Get
                ' IntroImmoimm ends in lowercase imm, while CommentoImmoImm uses ImmoImm. Visual
                ' Basic members ignore that difference, but an ordinal string comparison does not,
                ' so compare such names case-insensitively.
                Return Me.dcIntroImmoimm
            End Get
        End Property
        
        Public ReadOnly Property IntroBIColumn() As DataColumn
            Get
                ' IntroBI is a prefix of IntroBII, so StartsWith("IntroBI") returns both
                ' accessors.
                Return Me.dcIntroBI
            End Get
        End Property
        
        ''' <summary>
        ''' Each index from 1 to 7 of this block exposes the same 19 accessors in a fixed order: the
        ''' bare name, the Q_ name, then Incre, Ricla, Decre, Rival, Ammo, AmmoConto, UtiFndAmmo,
        ''' UtiFndSval, Sval, AltreVar, TotVar, Costo, RivalTot, RivalLegge, RivalEconomica, AmmoTot
        ''' and SvalTot. That gives 7 × 19 = 133 accessors. The suffix follows the index, as in
        ''' BI1Incre, which differs from the detail columns further down.
        ''' </summary>
        Public ReadOnly Property BI1Column() As DataColumn
            Get
                ' Step k of index n lies at 19 × (n − 1) + k from the start of the block. Example:
                ' BI3Costo is step 14 of index 3, so it sits at 19 × 2 + 14 = 52.
                Return Me.dcBI1
            End Get
        End Property
        
        ''' <summary>
        ''' Every Q_ column in this table is declared right after the column with the same name
        ''' minus the prefix, as Q_BI1 follows BI1.
        ''' </summary>
        Public ReadOnly Property Q_BI1Column() As DataColumn
            Get
                ' A Q_ name maps to its partner when the first two characters are dropped. Q_BI1
                ' becomes BI1, and Q_ValFinBI1Dett becomes ValFinBI1Dett.
                Return Me.dcQ_BI1
            End Get
        End Property
        
        Public ReadOnly Property BI1IncreColumn() As DataColumn
            Get
                ' BI1Incre and IncreBI1Dett both contain Incre and BI1, but they belong to
                ' separate families. Where the index sits decides which accessor a built name
                ' reaches.
                Return Me.dcBI1Incre
            End Get
        End Property
        
        Public ReadOnly Property BI1RiclaColumn() As DataColumn
            Get
                Return Me.dcBI1Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI1DecreColumn() As DataColumn
            Get
                Return Me.dcBI1Decre
            End Get
        End Property
        
        Public ReadOnly Property BI1RivalColumn() As DataColumn
            Get
                Return Me.dcBI1Rival
            End Get
        End Property
        
        Public ReadOnly Property BI1AmmoColumn() As DataColumn
            Get
                ' Steps 1 to 7, from the bare name through Ammo, hold the same positions in the
                ' indexed and unindexed sets. The two kinds part ways at step 8.
                Return Me.dcBI1Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI1AmmoContoColumn() As DataColumn
            Get
                ' BI1AmmoConto starts with BI1Ammo. StartsWith("BI1Ammo") therefore also returns
                ' BI1AmmoConto and BI1AmmoTot, so compare whole names to pick one.
                Return Me.dcBI1AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI1UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI1UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI1UtiFndSvalColumn() As DataColumn
            Get
                ' BI1UtiFndSval and BI1Sval both end in Sval, and BI1SvalTot begins with BI1Sval.
                ' Suffix and prefix tests on Sval each catch more than one accessor.
                Return Me.dcBI1UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI1SvalColumn() As DataColumn
            Get
                Return Me.dcBI1Sval
            End Get
        End Property
        
        Public ReadOnly Property BI1AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI1AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI1TotVarColumn() As DataColumn
            Get
                ' BI1TotVar puts Tot before Var, while the other totals, such as BI1RivalTot, put
                ' Tot last. A suffix test on Tot finds RivalTot, AmmoTot and SvalTot but not
                ' TotVar.
                Return Me.dcBI1TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI1CostoColumn() As DataColumn
            Get
                Return Me.dcBI1Costo
            End Get
        End Property
        
        Public ReadOnly Property BI1RivalTotColumn() As DataColumn
            Get
                ' BI1Rival is a prefix of BI1RivalTot, BI1RivalLegge and BI1RivalEconomica.
                ' StartsWith("BI1Rival") returns four accessors.
                Return Me.dcBI1RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI1RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI1RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI1RivalEconomicaColumn() As DataColumn
            Get
                ' BI1RivalLegge is step 16 and BI1RivalEconomica step 17. Both are among the steps
                ' the unindexed set skips.
                Return Me.dcBI1RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI1AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI1AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI1SvalTotColumn() As DataColumn
            Get
                ' BI1SvalTot is step 19, the last of index 1. The next accessor, BI2, is step 1 of
                ' index 2 at block position 20.
                Return Me.dcBI1SvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' BI2 repeats the 19-accessor sequence of BI1 exactly. Keep all seven indexes in step when
        ''' adding or renaming a suffix.
        ''' </summary>
        Public ReadOnly Property BI2Column() As DataColumn
            Get
                Return Me.dcBI2
            End Get
        End Property
        
        Public ReadOnly Property Q_BI2Column() As DataColumn
            Get
                Return Me.dcQ_BI2
            End Get
        End Property
        
        Public ReadOnly Property BI2IncreColumn() As DataColumn
            Get
                ' BI2Incre sits at block position 19 + 3 = 22.
                Return Me.dcBI2Incre
            End Get
        End Property
        
        Public ReadOnly Property BI2RiclaColumn() As DataColumn
            Get
                Return Me.dcBI2Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI2DecreColumn() As DataColumn
            Get
                Return Me.dcBI2Decre
            End Get
        End Property
        
        Public ReadOnly Property BI2RivalColumn() As DataColumn
            Get
                Return Me.dcBI2Rival
            End Get
        End Property
        
        Public ReadOnly Property BI2AmmoColumn() As DataColumn
            Get
                Return Me.dcBI2Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI2AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI2AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI2UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI2UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI2UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI2UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI2SvalColumn() As DataColumn
            Get
                Return Me.dcBI2Sval
            End Get
        End Property
        
        Public ReadOnly Property BI2AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI2AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI2TotVarColumn() As DataColumn
            Get
                Return Me.dcBI2TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI2CostoColumn() As DataColumn
            Get
                Return Me.dcBI2Costo
            End Get
        End Property
        
        Public ReadOnly Property BI2RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI2RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI2RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI2RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI2RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI2RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI2AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI2AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI2SvalTotColumn() As DataColumn
            Get
                Return Me.dcBI2SvalTot
            End Get
        End Property
        
        Public ReadOnly Property BI3Column() As DataColumn
            Get
                ' BI3 opens index 3 at block position 19 × 2 + 1 = 39.
                Return Me.dcBI3
            End Get
        End Property
        
        Public ReadOnly Property Q_BI3Column() As DataColumn
            Get
                Return Me.dcQ_BI3
            End Get
        End Property
        
        Public ReadOnly Property BI3IncreColumn() As DataColumn
            Get
                Return Me.dcBI3Incre
            End Get
        End Property
        
        Public ReadOnly Property BI3RiclaColumn() As DataColumn
            Get
                Return Me.dcBI3Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI3DecreColumn() As DataColumn
            Get
                Return Me.dcBI3Decre
            End Get
        End Property
        
        Public ReadOnly Property BI3RivalColumn() As DataColumn
            Get
                Return Me.dcBI3Rival
            End Get
        End Property
        
        Public ReadOnly Property BI3AmmoColumn() As DataColumn
            Get
                Return Me.dcBI3Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI3AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI3AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI3UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI3UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI3UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI3UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI3SvalColumn() As DataColumn
            Get
                Return Me.dcBI3Sval
            End Get
        End Property
        
        Public ReadOnly Property BI3AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI3AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI3TotVarColumn() As DataColumn
            Get
                Return Me.dcBI3TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI3CostoColumn() As DataColumn
            Get
                Return Me.dcBI3Costo
            End Get
        End Property
        
        Public ReadOnly Property BI3RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI3RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI3RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI3RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI3RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI3RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI3AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI3AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI3SvalTotColumn() As DataColumn
            Get
                Return Me.dcBI3SvalTot
            End Get
        End Property
        
        Public ReadOnly Property BI4Column() As DataColumn
            Get
                ' BI4 opens index 4 at block position 19 × 3 + 1 = 58.
                Return Me.dcBI4
            End Get
        End Property
        
        Public ReadOnly Property Q_BI4Column() As DataColumn
            Get
                Return Me.dcQ_BI4
            End Get
        End Property
        
        Public ReadOnly Property BI4IncreColumn() As DataColumn
            Get
                Return Me.dcBI4Incre
            End Get
        End Property
        
        Public ReadOnly Property BI4RiclaColumn() As DataColumn
            Get
                Return Me.dcBI4Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI4DecreColumn() As DataColumn
            Get
                Return Me.dcBI4Decre
            End Get
        End Property
        
        Public ReadOnly Property BI4RivalColumn() As DataColumn
            Get
                Return Me.dcBI4Rival
            End Get
        End Property
        
        Public ReadOnly Property BI4AmmoColumn() As DataColumn
            Get
                Return Me.dcBI4Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI4AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI4AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI4UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI4UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI4UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI4UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI4SvalColumn() As DataColumn
            Get
                Return Me.dcBI4Sval
            End Get
        End Property
        
        Public ReadOnly Property BI4AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI4AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI4TotVarColumn() As DataColumn
            Get
                Return Me.dcBI4TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI4CostoColumn() As DataColumn
            Get
                Return Me.dcBI4Costo
            End Get
        End Property
        
        Public ReadOnly Property BI4RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI4RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI4RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI4RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI4RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI4RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI4AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI4AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI4SvalTotColumn() As DataColumn
            Get
                Return Me.dcBI4SvalTot
            End Get
        End Property
        
        Public ReadOnly Property BI5Column() As DataColumn
            Get
                ' BI5 opens index 5 at block position 19 × 4 + 1 = 77.
                Return Me.dcBI5
            End Get
        End Property
        
        Public ReadOnly Property Q_BI5Column() As DataColumn
            Get
                Return Me.dcQ_BI5
            End Get
        End Property
        
        Public ReadOnly Property BI5IncreColumn() As DataColumn
            Get
                Return Me.dcBI5Incre
            End Get
        End Property
        
        Public ReadOnly Property BI5RiclaColumn() As DataColumn
            Get
                Return Me.dcBI5Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI5DecreColumn() As DataColumn
            Get
                Return Me.dcBI5Decre
            End Get
        End Property
        
        Public ReadOnly Property BI5RivalColumn() As DataColumn
            Get
                Return Me.dcBI5Rival
            End Get
        End Property
        
        Public ReadOnly Property BI5AmmoColumn() As DataColumn
            Get
                Return Me.dcBI5Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI5AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI5AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI5UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI5UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI5UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI5UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI5SvalColumn() As DataColumn
            Get
                Return Me.dcBI5Sval
            End Get
        End Property
        
        Public ReadOnly Property BI5AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI5AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI5TotVarColumn() As DataColumn
            Get
                Return Me.dcBI5TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI5CostoColumn() As DataColumn
            Get
                ' BI5Costo is at block position 19 × 4 + 14 = 90.
                Return Me.dcBI5Costo
            End Get
        End Property
        
        Public ReadOnly Property BI5RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI5RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI5RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI5RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI5RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI5RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI5AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI5AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI5SvalTotColumn() As DataColumn
            Get
                Return Me.dcBI5SvalTot
            End Get
        End Property
        
        Public ReadOnly Property BI6Column() As DataColumn
            Get
                ' This BI6 set has all 19 accessors, unlike index 6 of the CostoBI triples at the
                ' top, which lacks FAmmo. The two index schemes do not share gaps.
                Return Me.dcBI6
            End Get
        End Property
        
        Public ReadOnly Property Q_BI6Column() As DataColumn
            Get
                Return Me.dcQ_BI6
            End Get
        End Property
        
        Public ReadOnly Property BI6IncreColumn() As DataColumn
            Get
                Return Me.dcBI6Incre
            End Get
        End Property
        
        Public ReadOnly Property BI6RiclaColumn() As DataColumn
            Get
                Return Me.dcBI6Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI6DecreColumn() As DataColumn
            Get
                Return Me.dcBI6Decre
            End Get
        End Property
        
        Public ReadOnly Property BI6RivalColumn() As DataColumn
            Get
                Return Me.dcBI6Rival
            End Get
        End Property
        
        Public ReadOnly Property BI6AmmoColumn() As DataColumn
            Get
                Return Me.dcBI6Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI6AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI6AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI6UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI6UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI6UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI6UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI6SvalColumn() As DataColumn
            Get
                Return Me.dcBI6Sval
            End Get
        End Property
        
        Public ReadOnly Property BI6AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI6AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI6TotVarColumn() As DataColumn
            Get
                Return Me.dcBI6TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI6CostoColumn() As DataColumn
            Get
                ' BI6Costo is at block position 19 × 5 + 14 = 109.
                Return Me.dcBI6Costo
            End Get
        End Property
        
        Public ReadOnly Property BI6RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI6RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI6RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI6RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI6RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI6RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI6AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI6AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI6SvalTotColumn() As DataColumn
            Get
                Return Me.dcBI6SvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' BI7 is the last indexed set. The unindexed BI set that follows does not use the same
        ''' list of suffixes.
        ''' </summary>
        Public ReadOnly Property BI7Column() As DataColumn
            Get
                Return Me.dcBI7
            End Get
        End Property
        
        Public ReadOnly Property Q_BI7Column() As DataColumn
            Get
                ' Q_BI7 is at block position 19 × 6 + 2 = 116.
                Return Me.dcQ_BI7
            End Get
        End Property
        
        Public ReadOnly Property BI7IncreColumn() As DataColumn
            Get
                Return Me.dcBI7Incre
            End Get
        End Property
        
        Public ReadOnly Property BI7RiclaColumn() As DataColumn
            Get
                Return Me.dcBI7Ricla
            End Get
        End Property
        
        Public ReadOnly Property BI7DecreColumn() As DataColumn
            Get
                Return Me.dcBI7Decre
            End Get
        End Property
        
        Public ReadOnly Property BI7RivalColumn() As DataColumn
            Get
                Return Me.dcBI7Rival
            End Get
        End Property
        
        Public ReadOnly Property BI7AmmoColumn() As DataColumn
            Get
                Return Me.dcBI7Ammo
            End Get
        End Property
        
        Public ReadOnly Property BI7AmmoContoColumn() As DataColumn
            Get
                Return Me.dcBI7AmmoConto
            End Get
        End Property
        
        Public ReadOnly Property BI7UtiFndAmmoColumn() As DataColumn
            Get
                Return Me.dcBI7UtiFndAmmo
            End Get
        End Property
        
        Public ReadOnly Property BI7UtiFndSvalColumn() As DataColumn
            Get
                Return Me.dcBI7UtiFndSval
            End Get
        End Property
        
        Public ReadOnly Property BI7SvalColumn() As DataColumn
            Get
                Return Me.dcBI7Sval
            End Get
        End Property
        
        Public ReadOnly Property BI7AltreVarColumn() As DataColumn
            Get
                Return Me.dcBI7AltreVar
            End Get
        End Property
        
        Public ReadOnly Property BI7TotVarColumn() As DataColumn
            Get
                Return Me.dcBI7TotVar
            End Get
        End Property
        
        Public ReadOnly Property BI7CostoColumn() As DataColumn
            Get
                ' BI7Costo is at block position 19 × 6 + 14 = 128.
                Return Me.dcBI7Costo
            End Get
        End Property
        
        Public ReadOnly Property BI7RivalTotColumn() As DataColumn
            Get
                Return Me.dcBI7RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BI7RivalLeggeColumn() As DataColumn
            Get
                Return Me.dcBI7RivalLegge
            End Get
        End Property
        
        Public ReadOnly Property BI7RivalEconomicaColumn() As DataColumn
            Get
                Return Me.dcBI7RivalEconomica
            End Get
        End Property
        
        Public ReadOnly Property BI7AmmoTotColumn() As DataColumn
            Get
                Return Me.dcBI7AmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BI7SvalTotColumn() As DataColumn
            Get
                ' BI7SvalTot is at block position 19 × 7 = 133, the last indexed accessor.
                Return Me.dcBI7SvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' The unindexed BI set has 14 accessors, not 19. It has no AmmoConto, UtiFndAmmo,
        ''' UtiFndSval, RivalLegge or RivalEconomica, so code that maps each indexed suffix onto the
        ''' BI set must skip those five.
        ''' </summary>
        Public ReadOnly Property BIColumn() As DataColumn
            Get
                Return Me.dcBI
            End Get
        End Property
        
        Public ReadOnly Property Q_BIColumn() As DataColumn
            Get
                ' The prefix BI matches nearly every name in this region, including BII1 and the
                ' indexed sets. StartsWith("BI") cannot single out the unindexed set.
                Return Me.dcQ_BI
            End Get
        End Property
        
        Public ReadOnly Property BIIncreColumn() As DataColumn
            Get
                Return Me.dcBIIncre
            End Get
        End Property
        
        Public ReadOnly Property BIRiclaColumn() As DataColumn
            Get
                Return Me.dcBIRicla
            End Get
        End Property
        
        Public ReadOnly Property BIDecreColumn() As DataColumn
            Get
                Return Me.dcBIDecre
            End Get
        End Property
        
        Public ReadOnly Property BIRivalColumn() As DataColumn
            Get
                Return Me.dcBIRival
            End Get
        End Property
        
        Public ReadOnly Property BIAmmoColumn() As DataColumn
            Get
                Return Me.dcBIAmmo
            End Get
        End Property
        
        Public ReadOnly Property BISvalColumn() As DataColumn
            Get
                ' BISval is step 8 here but step 11 in the indexed sets. Mapping by position
                ' between the two kinds breaks right after Ammo.
                Return Me.dcBISval
            End Get
        End Property
        
        Public ReadOnly Property BIAltreVarColumn() As DataColumn
            Get
                Return Me.dcBIAltreVar
            End Get
        End Property
        
        Public ReadOnly Property BITotVarColumn() As DataColumn
            Get
                ' BITotVar is step 10 here, against 13 in the indexed sets.
                Return Me.dcBITotVar
            End Get
        End Property
        
        Public ReadOnly Property BICostoColumn() As DataColumn
            Get
                Return Me.dcBICosto
            End Get
        End Property
        
        Public ReadOnly Property BIRivalTotColumn() As DataColumn
            Get
                ' BIRivalTot is step 12 here, against 15 in the indexed sets. AmmoTot follows it
                ' directly.
                Return Me.dcBIRivalTot
            End Get
        End Property
        
        Public ReadOnly Property BIAmmoTotColumn() As DataColumn
            Get
                Return Me.dcBIAmmoTot
            End Get
        End Property
        
        Public ReadOnly Property BISvalTotColumn() As DataColumn
            Get
                ' BISvalTot is step 14, the last of the unindexed set.
                Return Me.dcBISvalTot
            End Get
        End Property
        
        Public ReadOnly Property IncludiRivalColumn() As DataColumn
            Get
                ' IncludiRival stands alone between the BI sets and the detail columns. Its getter
                ' does not tie it to the Rival columns of any set.
                Return Me.dcIncludiRival
            End Get
        End Property
        
        ''' <summary>
        ''' The detail columns put the index in the middle of the name, as in IncreBI1Dett, not
        ''' after BI as in BI1Incre. Names built from strings must follow the pattern of their own
        ''' family. BI1 and BI2 each have 9 detail accessors: ValIni, a second ValIni column, Incre,
        ''' Decre, Ammo, Arro, ValFin, Q_ValFin and Includi.
        ''' </summary>
        Public ReadOnly Property ValIniBI1DettColumn() As DataColumn
            Get
                ' Detail names are built as part & "BI" & n & "Dett", so "Incre" with 2 gives
                ' IncreBI2Dett. The second ValIni slot ends in D, not Dett, so this pattern misses
                ' it.
                Return Me.dcValIniBI1Dett
            End Get
        End Property
        
        ''' <summary>
        ''' For BI1 the second slot is CalcValIniBI1D. The matching slot for BI2 is named
        ''' FlagValIniBI2D, so the two sets cannot be paired by swapping the digit alone.
        ''' </summary>
        Public ReadOnly Property CalcValIniBI1DColumn() As DataColumn
            Get
                Return Me.dcCalcValIniBI1D
            End Get
        End Property
        
        Public ReadOnly Property IncreBI1DettColumn() As DataColumn
            Get
                ' IncreBI1Dett is detail step 3. With nine steps per set, step k of BI n lies at 9
                ' × (n − 1) + k. Example: ValFinBI2Dett is 9 + 7 = 16.
                Return Me.dcIncreBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property DecreBI1DettColumn() As DataColumn
            Get
                ' DecreBI1Dett is detail step 4. Unlike the 19-step sets, the detail sets have no
                ' Ricla step between Incre and Decre.
                Return Me.dcDecreBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property AmmoBI1DettColumn() As DataColumn
            Get
                ' The detail sets have Ammo but no Rival or Sval step, so they do not map
                ' one-to-one onto the 19-step sets.
                Return Me.dcAmmoBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property ArroBI1DettColumn() As DataColumn
            Get
                ' ArroBI1Dett has no counterpart in the 19-step or 14-step sets. Arro appears only
                ' in the detail families.
                Return Me.dcArroBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property ValFinBI1DettColumn() As DataColumn
            Get
                Return Me.dcValFinBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property Q_ValFinBI1DettColumn() As DataColumn
            Get
                ' Q_ValFinBI1Dett is one of the two Q_ names whose partner carries the index in
                ' the middle. Dropping Q_ still gives the partner.
                Return Me.dcQ_ValFinBI1Dett
            End Get
        End Property
        
        ''' <summary>
        ''' IncludiBI1Dett closes the BI1 detail set. The BI2 detail set closes with IncludiBI2Dett.
        ''' </summary>
        Public ReadOnly Property IncludiBI1DettColumn() As DataColumn
            Get
                ' This is detail position 9, the last of the BI1 set. The next accessor opens BI2
                ' at position 10.
                Return Me.dcIncludiBI1Dett
            End Get
        End Property
        
        Public ReadOnly Property ValIniBI2DettColumn() As DataColumn
            Get
                ' ValIniBI2Dett matches ValIniBI1Dett except for the digit, unlike the second slot
                ' that follows it.
                Return Me.dcValIniBI2Dett
            End Get
        End Property
        
        ''' <summary>
        ''' FlagValIniBI2D holds the position that CalcValIniBI1D holds in the BI1 detail set. The
        ''' prefix differs, and the D ending replaces Dett as in the BI1 name.
        ''' </summary>
        Public ReadOnly Property FlagValIniBI2DColumn() As DataColumn
            Get
                Return Me.dcFlagValIniBI2D
            End Get
        End Property
        
        Public ReadOnly Property IncreBI2DettColumn() As DataColumn
            Get
                Return Me.dcIncreBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property DecreBI2DettColumn() As DataColumn
            Get
                Return Me.dcDecreBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property AmmoBI2DettColumn() As DataColumn
            Get
                Return Me.dcAmmoBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property ArroBI2DettColumn() As DataColumn
            Get
                ' ArroBI2Dett is detail position 9 + 6 = 15.
                Return Me.dcArroBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property ValFinBI2DettColumn() As DataColumn
            Get
                Return Me.dcValFinBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property Q_ValFinBI2DettColumn() As DataColumn
            Get
                ' Q_ValFinBI2Dett is detail position 17.
                Return Me.dcQ_ValFinBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property IncludiBI2DettColumn() As DataColumn
            Get
                ' IncludiBI2Dett closes the detail sets at position 18. No BI3 detail accessors
                ' follow.
                Return Me.dcIncludiBI2Dett
            End Get
        End Property
        
        Public ReadOnly Property CommentoBIColumn() As DataColumn
            Get
                ' CommentoBI comes after both detail sets, not right after the BI sets whose
                ' prefix it shares.
                Return Me.dcCommentoBI
            End Get
        End Property
        
        Public ReadOnly Property CommentoImmoImmColumn() As DataColumn
            Get
                ' CommentoImmoImm capitalises Imm where IntroImmoimm does not. A helper that
                ' derives one name from the other must change the case as well as the prefix.
                Return Me.dcCommentoImmoImm
            End Get
        End Property
        
        Public ReadOnly Property IntroImmoMatColumn() As DataColumn
            Get
                ' IntroImmoMat sits here, far from IntroImmo and IntroImmoimm, between the BI
                ' comments and IntroBII.
                Return Me.dcIntroImmoMat
            End Get
        End Property
        
        Public ReadOnly Property IntroBIIColumn() As DataColumn
            Get
                Return Me.dcIntroBII
            End Get
        End Property
        
        ''' <summary>
        ''' BII1 and Q_BII1 follow the same leading pair that each BI index opens with. No other
        ''' BII1 suffixed columns are declared in this class.
        ''' </summary>
        Public ReadOnly Property BII1Column() As DataColumn
            Get
                ' BII1 and CostoBII1 are separate accessors. The triple block puts a letter prefix
                ' before BII and the index after it, while this pair has no prefix.
                Return Me.dcBII1
            End Get
        End Property
        
        Public ReadOnly Property Q_BII1Column() As DataColumn
            Get
                ' Q_BII1 is the last accessor of the class. Dropping its Q_ prefix gives BII1, its
                ' partner just above.
                Return Me.dcQ_BII1
            End Get
        End Property
        
    End Class
    
End Class
