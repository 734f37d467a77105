' Gives the nested table type of this dataset one read-only DataColumn accessor per stored field,
' so code can read and write row values through column objects instead of name strings. Every
' getter returns a private dc-prefixed field unchanged. No getter computes, checks or links
' values, so totals, Var columns, Entro and Oltre splits, fund movements and comments are each set
' and read on their own. The accessors run in declaration order through the B blocks, the C
' section from CI to CIV, then D, the Oneri block and CommentoAttivo. An unassigned field yields
' Nothing, so the fields must be assigned before any getter returns a usable column.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The BIII4 run here has seven accessors: Rival, Ricla, AltreVar, TotVar, Costo, RivalTot
        ''' and SvalTot. They come in the same relative order as the BIII block below, from its
        ''' Rival accessor onward. Being ReadOnly, these properties let callers use a column but
        ''' never replace it, so the set of columns is fixed by whatever assigns the fields.
        ''' </summary>
        Public ReadOnly Property BIII4RivalColumn() As DataColumn
            Get
                ' Returns the stored field itself, with no lookup by name and no lazy creation.
                ' Every call therefore yields the same DataColumn reference until the field is
                ' reassigned.
                Return Me.dcBIII4Rival
            End Get
        End Property
        
        Public ReadOnly Property BIII4RiclaColumn() As DataColumn
            Get
                Return Me.dcBIII4Ricla
            End Get
        End Property
        
        Public ReadOnly Property BIII4AltreVarColumn() As DataColumn
            Get
                Return Me.dcBIII4AltreVar
            End Get
        End Property
        
        ''' <summary>
        ''' TotVar sits beside Rival, Ricla and AltreVar, but this getter does not add them. Any
        ''' total has to be written into its own column.
        ''' </summary>
        Public ReadOnly Property BIII4TotVarColumn() As DataColumn
            Get
                Return Me.dcBIII4TotVar
            End Get
        End Property
        
        ''' <summary>
        ''' Costo sits between TotVar and the RivalTot and SvalTot columns. It keeps that position
        ''' in each of the three blocks that have it: BIII4, BIII and BTot.
        ''' </summary>
        Public ReadOnly Property BIII4CostoColumn() As DataColumn
            Get
                Return Me.dcBIII4Costo
            End Get
        End Property
        
        ''' <summary>
        ''' RivalTot and SvalTot are separate columns after Costo. Nothing here links them to the
        ''' Rival accessor or to any Sval value.
        ''' </summary>
        Public ReadOnly Property BIII4RivalTotColumn() As DataColumn
            Get
                Return Me.dcBIII4RivalTot
            End Get
        End Property
        
        Public ReadOnly Property BIII4SvalTotColumn() As DataColumn
            Get
                Return Me.dcBIII4SvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' In this listing, CommentoBIII sits between the BIII4 run and the BIII accessors that
        ''' carry no digit.
        ''' </summary>
        Public ReadOnly Property CommentoBIIIColumn() As DataColumn
            Get
                Return Me.dcCommentoBIII
            End Get
        End Property
        
        ''' <summary>
        ''' The BIII block without a digit has ten accessors. Incre, Decre and Sval come first, then
        ''' the same seven names that the BIII4 run has.
        ''' </summary>
        Public ReadOnly Property BIIIIncreColumn() As DataColumn
            Get
                Return Me.dcBIIIIncre
            End Get
        End Property
        
        Public ReadOnly Property BIIIDecreColumn() As DataColumn
            Get
                Return Me.dcBIIIDecre
            End Get
        End Property
        
        ''' <summary>
        ''' Sval and SvalTot are two fields. Nothing here keeps SvalTot equal to Sval or to any
        ''' running sum of it.
        ''' </summary>
        Public ReadOnly Property BIIISvalColumn() As DataColumn
            Get
                Return Me.dcBIIISval
            End Get
        End Property
        
        Public ReadOnly Property BIIIRivalColumn() As DataColumn
            Get
                Return Me.dcBIIIRival
            End Get
        End Property
        
        Public ReadOnly Property BIIIRiclaColumn() As DataColumn
            Get
                Return Me.dcBIIIRicla
            End Get
        End Property
        
        Public ReadOnly Property BIIIAltreVarColumn() As DataColumn
            Get
                Return Me.dcBIIIAltreVar
            End Get
        End Property
        
        ''' <summary>
        ''' The value behind BIIITotVar is whatever was stored there. The getter reads nothing from
        ''' Incre, Decre or the other variation columns.
        ''' </summary>
        Public ReadOnly Property BIIITotVarColumn() As DataColumn
            Get
                Return Me.dcBIIITotVar
            End Get
        End Property
        
        Public ReadOnly Property BIIICostoColumn() As DataColumn
            Get
                Return Me.dcBIIICosto
            End Get
        End Property
        
        Public ReadOnly Property BIIIRivalTotColumn() As DataColumn
            Get
                Return Me.dcBIIIRivalTot
            End Get
        End Property
        
        Public ReadOnly Property BIIISvalTotColumn() As DataColumn
            Get
                Return Me.dcBIIISvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' The BTot block has twelve accessors: the ten names of the BIII block, plus Ammo after
        ''' Decre and AmmoTot at the end. Nothing but spelling ties the BTot names to the BIII ones.
        ''' </summary>
        Public ReadOnly Property BTotIncreColumn() As DataColumn
            Get
                Return Me.dcBTotIncre
            End Get
        End Property
        
        Public ReadOnly Property BTotDecreColumn() As DataColumn
            Get
                Return Me.dcBTotDecre
            End Get
        End Property
        
        ''' <summary>
        ''' Among the B accessors in this listing, Ammo appears only in the BTot block. BIII and
        ''' BIII4 have no Ammo column here.
        ''' </summary>
        Public ReadOnly Property BTotAmmoColumn() As DataColumn
            Get
                Return Me.dcBTotAmmo
            End Get
        End Property
        
        Public ReadOnly Property BTotSvalColumn() As DataColumn
            Get
                Return Me.dcBTotSval
            End Get
        End Property
        
        Public ReadOnly Property BTotRivalColumn() As DataColumn
            Get
                Return Me.dcBTotRival
            End Get
        End Property
        
        Public ReadOnly Property BTotRiclaColumn() As DataColumn
            Get
                Return Me.dcBTotRicla
            End Get
        End Property
        
        Public ReadOnly Property BTotAltreVarColumn() As DataColumn
            Get
                Return Me.dcBTotAltreVar
            End Get
        End Property
        
        Public ReadOnly Property BTotTotVarColumn() As DataColumn
            Get
                Return Me.dcBTotTotVar
            End Get
        End Property
        
        Public ReadOnly Property BTotCostoColumn() As DataColumn
            Get
                Return Me.dcBTotCosto
            End Get
        End Property
        
        Public ReadOnly Property BTotRivalTotColumn() As DataColumn
            Get
                Return Me.dcBTotRivalTot
            End Get
        End Property
        
        Public ReadOnly Property BTotSvalTotColumn() As DataColumn
            Get
                Return Me.dcBTotSvalTot
            End Get
        End Property
        
        ''' <summary>
        ''' AmmoTot is the last BTot accessor. Like the other Tot columns, it is a plain stored
        ''' column and not a sum worked out in this getter.
        ''' </summary>
        Public ReadOnly Property BTotAmmoTotColumn() As DataColumn
            Get
                Return Me.dcBTotAmmoTot
            End Get
        End Property
        
        ''' <summary>
        ''' Two comment columns follow the B figures, CommentoMovImmo and CommentoImmo. Each is its
        ''' own column, so filling one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property CommentoMovImmoColumn() As DataColumn
            Get
                Return Me.dcCommentoMovImmo
            End Get
        End Property
        
        Public ReadOnly Property CommentoImmoColumn() As DataColumn
            Get
                Return Me.dcCommentoImmo
            End Get
        End Property
        
        ''' <summary>
        ''' IntroBIII2 opens the BIII2 block. The figure, fund and Commento accessors that follow
        ''' all carry the BIII2 tag in their names.
        ''' </summary>
        Public ReadOnly Property IntroBIII2Column() As DataColumn
            Get
                Return Me.dcIntroBIII2
            End Get
        End Property
        
        ''' <summary>
        ''' Each BIII2 item (a, then b, c, d and dbis) has five accessors in fixed order: the value,
        ''' Var, Entro, Oltre and Oltre5. Five items plus the total give thirty figure columns, 6
        ''' times 5.
        ''' </summary>
        Public ReadOnly Property BIII2aColumn() As DataColumn
            Get
                Return Me.dcBIII2a
            End Get
        End Property
        
        Public ReadOnly Property BIII2aVarColumn() As DataColumn
            Get
                Return Me.dcBIII2aVar
            End Get
        End Property
        
        ''' <summary>
        ''' Entro, Oltre and Oltre5 are three separate columns. This table does not check that they
        ''' add up to the item value, so any such rule must be kept by the code that fills the row.
        ''' </summary>
        Public ReadOnly Property BIII2aEntroColumn() As DataColumn
            Get
                Return Me.dcBIII2aEntro
            End Get
        End Property
        
        Public ReadOnly Property BIII2aOltreColumn() As DataColumn
            Get
                Return Me.dcBIII2aOltre
            End Get
        End Property
        
        ''' <summary>
        ''' The digit in Oltre5 is part of the name. Oltre and Oltre5 are two distinct columns and
        ''' must be bound separately.
        ''' </summary>
        Public ReadOnly Property BIII2aOltre5Column() As DataColumn
            Get
                Return Me.dcBIII2aOltre5
            End Get
        End Property
        
        Public ReadOnly Property BIII2bColumn() As DataColumn
            Get
                Return Me.dcBIII2b
            End Get
        End Property
        
        Public ReadOnly Property BIII2bVarColumn() As DataColumn
            Get
                Return Me.dcBIII2bVar
            End Get
        End Property
        
        Public ReadOnly Property BIII2bEntroColumn() As DataColumn
            Get
                Return Me.dcBIII2bEntro
            End Get
        End Property
        
        Public ReadOnly Property BIII2bOltreColumn() As DataColumn
            Get
                Return Me.dcBIII2bOltre
            End Get
        End Property
        
        Public ReadOnly Property BIII2bOltre5Column() As DataColumn
            Get
                Return Me.dcBIII2bOltre5
            End Get
        End Property
        
        Public ReadOnly Property BIII2cColumn() As DataColumn
            Get
                Return Me.dcBIII2c
            End Get
        End Property
        
        Public ReadOnly Property BIII2cVarColumn() As DataColumn
            Get
                Return Me.dcBIII2cVar
            End Get
        End Property
        
        Public ReadOnly Property BIII2cEntroColumn() As DataColumn
            Get
                Return Me.dcBIII2cEntro
            End Get
        End Property
        
        Public ReadOnly Property BIII2cOltreColumn() As DataColumn
            Get
                Return Me.dcBIII2cOltre
            End Get
        End Property
        
        Public ReadOnly Property BIII2cOltre5Column() As DataColumn
            Get
                Return Me.dcBIII2cOltre5
            End Get
        End Property
        
        Public ReadOnly Property BIII2dColumn() As DataColumn
            Get
                Return Me.dcBIII2d
            End Get
        End Property
        
        Public ReadOnly Property BIII2dVarColumn() As DataColumn
            Get
                Return Me.dcBIII2dVar
            End Get
        End Property
        
        Public ReadOnly Property BIII2dEntroColumn() As DataColumn
            Get
                Return Me.dcBIII2dEntro
            End Get
        End Property
        
        Public ReadOnly Property BIII2dOltreColumn() As DataColumn
            Get
                Return Me.dcBIII2dOltre
            End Get
        End Property
        
        Public ReadOnly Property BIII2dOltre5Column() As DataColumn
            Get
                Return Me.dcBIII2dOltre5
            End Get
        End Property
        
        ''' <summary>
        ''' The dbis item follows d and puts the full dbis tag before Var, Entro, Oltre and Oltre5.
        ''' Its names are longer than those of the single-letter items but follow the same pattern.
        ''' </summary>
        Public ReadOnly Property BIII2dbisColumn() As DataColumn
            Get
                Return Me.dcBIII2dbis
            End Get
        End Property
        
        Public ReadOnly Property BIII2dbisVarColumn() As DataColumn
            Get
                Return Me.dcBIII2dbisVar
            End Get
        End Property
        
        Public ReadOnly Property BIII2dbisEntroColumn() As DataColumn
            Get
                Return Me.dcBIII2dbisEntro
            End Get
        End Property
        
        Public ReadOnly Property BIII2dbisOltreColumn() As DataColumn
            Get
                Return Me.dcBIII2dbisOltre
            End Get
        End Property
        
        Public ReadOnly Property BIII2dbisOltre5Column() As DataColumn
            Get
                Return Me.dcBIII2dbisOltre5
            End Get
        End Property
        
        ''' <summary>
        ''' BIII2 without a letter is the block total. It has the same five accessors as each item.
        ''' Nothing in these getters computes it from the items; it is a column of bridator own like the
        ''' others.
        ''' </summary>
        Public ReadOnly Property BIII2Column() As DataColumn
            Get
                ' Returns dcBIII2, the total's field. The item fields such as dcBIII2a are
                ' different fields, so writing to this column leaves them as they are.
                Return Me.dcBIII2
            End Get
        End Property
        
        Public ReadOnly Property BIII2VarColumn() As DataColumn
            Get
                ' The total's accessors drop the item letter, so BIII2Var is the block-level Var
                ' and not an item. A name search for BIII2 also matches every item accessor.
                Return Me.dcBIII2Var
            End Get
        End Property
        
        Public ReadOnly Property BIII2EntroColumn() As DataColumn
            Get
                Return Me.dcBIII2Entro
            End Get
        End Property
        
        Public ReadOnly Property BIII2OltreColumn() As DataColumn
            Get
                Return Me.dcBIII2Oltre
            End Get
        End Property
        
        Public ReadOnly Property BIII2Oltre5Column() As DataColumn
            Get
                Return Me.dcBIII2Oltre5
            End Get
        End Property
        
        ''' <summary>
        ''' These six accessors describe one fund movement for BIII2: ValIni, CalcValIni, Includi,
        ''' Incre, Decre and ValFin. The second one is spelled CalcValIniFSval, without "nd", unlike
        ''' bridator neighbours. Use the name as it stands when binding.
        ''' </summary>
        Public ReadOnly Property ValIniFndSvalBIII2Column() As DataColumn
            Get
                ' ValIniFndSvalBIII2 and CalcValIniFSvalBIII2 return distinct fields. Writing one
                ' does not update the other.
                Return Me.dcValIniFndSvalBIII2
            End Get
        End Property
        
        Public ReadOnly Property CalcValIniFSvalBIII2Column() As DataColumn
            Get
                ' The same short spelling, CalcValIniFSval, appears again in the CII fund block,
                ' so both fund blocks share it.
                Return Me.dcCalcValIniFSvalBIII2
            End Get
        End Property
        
        ''' <summary>
        ''' IncludiFndSvalBIII2 stands beside the amount columns of the same fund. It is a separate
        ''' column, so it can be read or set on bridator own.
        ''' </summary>
        Public ReadOnly Property IncludiFndSvalBIII2Column() As DataColumn
            Get
                Return Me.dcIncludiFndSvalBIII2
            End Get
        End Property
        
        ''' <summary>
        ''' Incre and Decre sit between the opening and closing fund values. With ValIni 100, Incre
        ''' 20 and Decre 5, nothing in these getters turns ValFin into 115; ValFin holds only what
        ''' was stored in it.
        ''' </summary>
        Public ReadOnly Property IncreFndSvalBIII2Column() As DataColumn
            Get
                Return Me.dcIncreFndSvalBIII2
            End Get
        End Property
        
        Public ReadOnly Property DecreFndSvalBIII2Column() As DataColumn
            Get
                Return Me.dcDecreFndSvalBIII2
            End Get
        End Property
        
        Public ReadOnly Property ValFinFndSvalBIII2Column() As DataColumn
            Get
                Return Me.dcValFinFndSvalBIII2
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoBIII2 closes the BIII2 block. It is separate from CommentoBIII near the top, and
        ''' the two names differ only by the digit.
        ''' </summary>
        Public ReadOnly Property CommentoBIII2Column() As DataColumn
            Get
                Return Me.dcCommentoBIII2
            End Get
        End Property
        
        ''' <summary>
        ''' The PartContr and PartColl blocks each have exactly three accessors, Intro, Tot and
        ''' Commento, with no item columns. The same pair appears again later with an AC suffix.
        ''' </summary>
        Public ReadOnly Property IntroPartContrColumn() As DataColumn
            Get
                Return Me.dcIntroPartContr
            End Get
        End Property
        
        ''' <summary>
        ''' TotPartContr holds whatever was stored in it. This block has no item accessors it could
        ''' be summed from.
        ''' </summary>
        Public ReadOnly Property TotPartContrColumn() As DataColumn
            Get
                Return Me.dcTotPartContr
            End Get
        End Property
        
        Public ReadOnly Property CommentoPartContrColumn() As DataColumn
            Get
                Return Me.dcCommentoPartContr
            End Get
        End Property
        
        Public ReadOnly Property IntroPartCollColumn() As DataColumn
            Get
                Return Me.dcIntroPartColl
            End Get
        End Property
        
        Public ReadOnly Property TotPartCollColumn() As DataColumn
            Get
                Return Me.dcTotPartColl
            End Get
        End Property
        
        Public ReadOnly Property CommentoPartCollColumn() As DataColumn
            Get
                Return Me.dcCommentoPartColl
            End Get
        End Property
        
        ''' <summary>
        ''' This block has only an Intro and a Commento accessor. Bridator figures are the Q_BIII2
        ''' columns that follow.
        ''' </summary>
        Public ReadOnly Property IntroCreImmGeoColumn() As DataColumn
            Get
                Return Me.dcIntroCreImmGeo
            End Get
        End Property
        
        Public ReadOnly Property CommentoCreImmGeoColumn() As DataColumn
            Get
                Return Me.dcCommentoCreImmGeo
            End Get
        End Property
        
        ''' <summary>
        ''' The Q_ run has one accessor per BIII2 item (a, b, c, d and dbis), five in all. It has
        ''' none for the block total.
        ''' </summary>
        Public ReadOnly Property Q_BIII2aColumn() As DataColumn
            Get
                Return Me.dcQ_BIII2a
            End Get
        End Property
        
        Public ReadOnly Property Q_BIII2bColumn() As DataColumn
            Get
                Return Me.dcQ_BIII2b
            End Get
        End Property
        
        Public ReadOnly Property Q_BIII2cColumn() As DataColumn
            Get
                Return Me.dcQ_BIII2c
            End Get
        End Property
        
        Public ReadOnly Property Q_BIII2dColumn() As DataColumn
            Get
                Return Me.dcQ_BIII2d
            End Get
        End Property
        
        Public ReadOnly Property Q_BIII2dbisColumn() As DataColumn
            Get
                Return Me.dcQ_BIII2dbis
            End Get
        End Property
        
        ''' <summary>
        ''' The CreRetro block has an Intro, five item accessors (Contr, Coll, Cranti, Controllo and
        ''' Altri), then a Tot and a Commento.
        ''' </summary>
        Public ReadOnly Property IntroCreRetroColumn() As DataColumn
            Get
                Return Me.dcIntroCreRetro
            End Get
        End Property
        
        Public ReadOnly Property CreRetroContrColumn() As DataColumn
            Get
                Return Me.dcCreRetroContr
            End Get
        End Property
        
        Public ReadOnly Property CreRetroCollColumn() As DataColumn
            Get
                Return Me.dcCreRetroColl
            End Get
        End Property
        
        ''' <summary>
        ''' Cranti is spelled with an r here, while the later ValCont and Fair pair uses CreCanti
        ''' without it. The two cannot be matched by a shared stem.
        ''' </summary>
        Public ReadOnly Property CreRetroCrantiColumn() As DataColumn
            Get
                Return Me.dcCreRetroCranti
            End Get
        End Property
        
        ''' <summary>
        ''' CreRetroControllo and CreRetroContr share a prefix but are two columns. Prefix matching
        ''' on CreRetroContr picks up both.
        ''' </summary>
        Public ReadOnly Property CreRetroControlloColumn() As DataColumn
            Get
                Return Me.dcCreRetroControllo
            End Get
        End Property
        
        Public ReadOnly Property CreRetroAltriColumn() As DataColumn
            Get
                Return Me.dcCreRetroAltri
            End Get
        End Property
        
        ''' <summary>
        ''' CreRetroTot is bridator own column. No code in this table ties it to the five accessors above
        ''' it.
        ''' </summary>
        Public ReadOnly Property CreRetroTotColumn() As DataColumn
            Get
                Return Me.dcCreRetroTot
            End Get
        End Property
        
        Public ReadOnly Property CommentoCreRetroColumn() As DataColumn
            Get
                Return Me.dcCommentoCreRetro
            End Get
        End Property
        
        ''' <summary>
        ''' From here on, each asset line appears as a pair: ValCont and Fair. Each side of the pair
        ''' is bridator own column. Updating one does not touch the other.
        ''' </summary>
        Public ReadOnly Property IntroValImmoFinColumn() As DataColumn
            Get
                Return Me.dcIntroValImmoFin
            End Get
        End Property
        
        ''' <summary>
        ''' Nine pairs follow: PartContr, PartSotto, PartAltre, CreContr, CreColl, CreCanti,
        ''' CreAltri, CreSotto and AlTitoli. That makes eighteen columns, each pair listed ValCont
        ''' first and Fair second.
        ''' </summary>
        Public ReadOnly Property PartContrValContColumn() As DataColumn
            Get
                Return Me.dcPartContrValCont
            End Get
        End Property
        
        ''' <summary>
        ''' With ValCont 500 and Fair 480 stored, both values stay as written. No getter compares
        ''' them or picks one of them.
        ''' </summary>
        Public ReadOnly Property PartContrFairColumn() As DataColumn
            Get
                Return Me.dcPartContrFair
            End Get
        End Property
        
        Public ReadOnly Property PartSottoValContColumn() As DataColumn
            Get
                Return Me.dcPartSottoValCont
            End Get
        End Property
        
        Public ReadOnly Property PartSottoFairColumn() As DataColumn
            Get
                Return Me.dcPartSottoFair
            End Get
        End Property
        
        Public ReadOnly Property PartAltreValContColumn() As DataColumn
            Get
                Return Me.dcPartAltreValCont
            End Get
        End Property
        
        Public ReadOnly Property PartAltreFairColumn() As DataColumn
            Get
                Return Me.dcPartAltreFair
            End Get
        End Property
        
        Public ReadOnly Property CreContrValContColumn() As DataColumn
            Get
                Return Me.dcCreContrValCont
            End Get
        End Property
        
        Public ReadOnly Property CreContrFairColumn() As DataColumn
            Get
                Return Me.dcCreContrFair
            End Get
        End Property
        
        Public ReadOnly Property CreCollValContColumn() As DataColumn
            Get
                Return Me.dcCreCollValCont
            End Get
        End Property
        
        Public ReadOnly Property CreCollFairColumn() As DataColumn
            Get
                Return Me.dcCreCollFair
            End Get
        End Property
        
        Public ReadOnly Property CreCantiValContColumn() As DataColumn
            Get
                Return Me.dcCreCantiValCont
            End Get
        End Property
        
        Public ReadOnly Property CreCantiFairColumn() As DataColumn
            Get
                Return Me.dcCreCantiFair
            End Get
        End Property
        
        Public ReadOnly Property CreAltriValContColumn() As DataColumn
            Get
                Return Me.dcCreAltriValCont
            End Get
        End Property
        
        Public ReadOnly Property CreAltriFairColumn() As DataColumn
            Get
                Return Me.dcCreAltriFair
            End Get
        End Property
        
        Public ReadOnly Property CreSottoValContColumn() As DataColumn
            Get
                Return Me.dcCreSottoValCont
            End Get
        End Property
        
        Public ReadOnly Property CreSottoFairColumn() As DataColumn
            Get
                Return Me.dcCreSottoFair
            End Get
        End Property
        
        ''' <summary>
        ''' AlTitoli is the last pair of the block and has no Part or Cre prefix, so grouping by
        ''' prefix leaves it on its own.
        ''' </summary>
        Public ReadOnly Property AlTitoliValContColumn() As DataColumn
            Get
                Return Me.dcAlTitoliValCont
            End Get
        End Property
        
        Public ReadOnly Property AlTitoliFairColumn() As DataColumn
            Get
                Return Me.dcAlTitoliFair
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoValImmoFin matches the IntroValImmoFin name. CommentoImmoFin after it is a
        ''' separate column, and filling one does not fill the other.
        ''' </summary>
        Public ReadOnly Property CommentoValImmoFinColumn() As DataColumn
            Get
                Return Me.dcCommentoValImmoFin
            End Get
        End Property
        
        Public ReadOnly Property CommentoImmoFinColumn() As DataColumn
            Get
                Return Me.dcCommentoImmoFin
            End Get
        End Property
        
        ''' <summary>
        ''' IntroC opens the C section, and CommentoC near the end closes it. Sections CI through
        ''' CIV sit in between, each with bridator own Intro and Commento accessors.
        ''' </summary>
        Public ReadOnly Property IntroCColumn() As DataColumn
            Get
                Return Me.dcIntroC
            End Get
        End Property
        
        ''' <summary>
        ''' IntroCI is followed by CI1 to CI5, each with a value and a Var accessor. The CI total
        ''' pair and CommentoCI come after them.
        ''' </summary>
        Public ReadOnly Property IntroCIColumn() As DataColumn
            Get
                Return Me.dcIntroCI
            End Get
        End Property
        
        Public ReadOnly Property CI1Column() As DataColumn
            Get
                Return Me.dcCI1
            End Get
        End Property
        
        Public ReadOnly Property CI1VarColumn() As DataColumn
            Get
                Return Me.dcCI1Var
            End Get
        End Property
        
        Public ReadOnly Property CI2Column() As DataColumn
            Get
                Return Me.dcCI2
            End Get
        End Property
        
        Public ReadOnly Property CI2VarColumn() As DataColumn
            Get
                Return Me.dcCI2Var
            End Get
        End Property
        
        Public ReadOnly Property CI3Column() As DataColumn
            Get
                Return Me.dcCI3
            End Get
        End Property
        
        Public ReadOnly Property CI3VarColumn() As DataColumn
            Get
                Return Me.dcCI3Var
            End Get
        End Property
        
        Public ReadOnly Property CI4Column() As DataColumn
            Get
                Return Me.dcCI4
            End Get
        End Property
        
        Public ReadOnly Property CI4VarColumn() As DataColumn
            Get
                Return Me.dcCI4Var
            End Get
        End Property
        
        Public ReadOnly Property CI5Column() As DataColumn
            Get
                Return Me.dcCI5
            End Get
        End Property
        
        Public ReadOnly Property CI5VarColumn() As DataColumn
            Get
                Return Me.dcCI5Var
            End Get
        End Property
        
        ''' <summary>
        ''' The total is named CI with no digit, so a name built as CI followed by an item number
        ''' never reaches it.
        ''' </summary>
        Public ReadOnly Property CIColumn() As DataColumn
            Get
                Return Me.dcCI
            End Get
        End Property
        
        Public ReadOnly Property CIVarColumn() As DataColumn
            Get
                Return Me.dcCIVar
            End Get
        End Property
        
        Public ReadOnly Property CommentoCIColumn() As DataColumn
            Get
                Return Me.dcCommentoCI
            End Get
        End Property
        
        Public ReadOnly Property IntroCIIColumn() As DataColumn
            Get
                Return Me.dcIntroCII
            End Get
        End Property
        
        ''' <summary>
        ''' Among the Intro accessors in this listing, IntroCIIVar is the only one with a Var
        ''' suffix. It is a column of its own beside IntroCII and is matched by CommentoCIIVar
        ''' further down.
        ''' </summary>
        Public ReadOnly Property IntroCIIVarColumn() As DataColumn
            Get
                Return Me.dcIntroCIIVar
            End Get
        End Property
        
        ''' <summary>
        ''' CII1 to CII5 each have the five accessors used in BIII2: value, Var, Entro, Oltre and
        ''' Oltre5.
        ''' </summary>
        Public ReadOnly Property CII1Column() As DataColumn
            Get
                Return Me.dcCII1
            End Get
        End Property
        
        Public ReadOnly Property CII1VarColumn() As DataColumn
            Get
                Return Me.dcCII1Var
            End Get
        End Property
        
        Public ReadOnly Property CII1EntroColumn() As DataColumn
            Get
                Return Me.dcCII1Entro
            End Get
        End Property
        
        Public ReadOnly Property CII1OltreColumn() As DataColumn
            Get
                Return Me.dcCII1Oltre
            End Get
        End Property
        
        Public ReadOnly Property CII1Oltre5Column() As DataColumn
            Get
                Return Me.dcCII1Oltre5
            End Get
        End Property
        
        Public ReadOnly Property CII2Column() As DataColumn
            Get
                Return Me.dcCII2
            End Get
        End Property
        
        Public ReadOnly Property CII2VarColumn() As DataColumn
            Get
                Return Me.dcCII2Var
            End Get
        End Property
        
        Public ReadOnly Property CII2EntroColumn() As DataColumn
            Get
                Return Me.dcCII2Entro
            End Get
        End Property
        
        Public ReadOnly Property CII2OltreColumn() As DataColumn
            Get
                Return Me.dcCII2Oltre
            End Get
        End Property
        
        Public ReadOnly Property CII2Oltre5Column() As DataColumn
            Get
                Return Me.dcCII2Oltre5
            End Get
        End Property
        
        Public ReadOnly Property CII3Column() As DataColumn
            Get
                Return Me.dcCII3
            End Get
        End Property
        
        Public ReadOnly Property CII3VarColumn() As DataColumn
            Get
                Return Me.dcCII3Var
            End Get
        End Property
        
        Public ReadOnly Property CII3EntroColumn() As DataColumn
            Get
                Return Me.dcCII3Entro
            End Get
        End Property
        
        Public ReadOnly Property CII3OltreColumn() As DataColumn
            Get
                Return Me.dcCII3Oltre
            End Get
        End Property
        
        Public ReadOnly Property CII3Oltre5Column() As DataColumn
            Get
                Return Me.dcCII3Oltre5
            End Get
        End Property
        
        Public ReadOnly Property CII4Column() As DataColumn
            Get
                Return Me.dcCII4
            End Get
        End Property
        
        Public ReadOnly Property CII4VarColumn() As DataColumn
            Get
                Return Me.dcCII4Var
            End Get
        End Property
        
        Public ReadOnly Property CII4EntroColumn() As DataColumn
            Get
                Return Me.dcCII4Entro
            End Get
        End Property
        
        Public ReadOnly Property CII4OltreColumn() As DataColumn
            Get
                Return Me.dcCII4Oltre
            End Get
        End Property
        
        Public ReadOnly Property CII4Oltre5Column() As DataColumn
            Get
                Return Me.dcCII4Oltre5
            End Get
        End Property
        
        Public ReadOnly Property CII5Column() As DataColumn
            Get
                Return Me.dcCII5
            End Get
        End Property
        
        Public ReadOnly Property CII5VarColumn() As DataColumn
            Get
                Return Me.dcCII5Var
            End Get
        End Property
        
        Public ReadOnly Property CII5EntroColumn() As DataColumn
            Get
                Return Me.dcCII5Entro
            End Get
        End Property
        
        Public ReadOnly Property CII5OltreColumn() As DataColumn
            Get
                Return Me.dcCII5Oltre
            End Get
        End Property
        
        Public ReadOnly Property CII5Oltre5Column() As DataColumn
            Get
                Return Me.dcCII5Oltre5
            End Get
        End Property
        
        Public ReadOnly Property CII5bisColumn() As DataColumn
            Get
                Return Me.dcCII5bis
            End Get
        End Property
        
        Public ReadOnly Property CII5bisVarColumn() As DataColumn
            Get
                Return Me.dcCII5bisVar
            End Get
        End Property
        
        ''' <summary>
        ''' CII5bis has seven accessors, two more than its neighbours, with EntroCont and EntroImp
        ''' placed before Entro. No getter sums EntroCont and EntroImp into Entro. With 30 and 70
        ''' stored, Entro still holds only what was written to it, not 100.
        ''' </summary>
        Public ReadOnly Property CII5bisEntroContColumn() As DataColumn
            Get
                Return Me.dcCII5bisEntroCont
            End Get
        End Property
        
        Public ReadOnly Property CII5bisEntroImpColumn() As DataColumn
            Get
                Return Me.dcCII5bisEntroImp
            End Get
        End Property
        
        Public ReadOnly Property CII5bisEntroColumn() As DataColumn
            Get
                Return Me.dcCII5bisEntro
            End Get
        End Property
        
        Public ReadOnly Property CII5bisOltreColumn() As DataColumn
            Get
                Return Me.dcCII5bisOltre
            End Get
        End Property
        
        Public ReadOnly Property CII5bisOltre5Column() As DataColumn
            Get
                Return Me.dcCII5bisOltre5
            End Get
        End Property
        
        ''' <summary>
        ''' CII5ter has only a value and a Var accessor, with no Entro, Oltre or Oltre5. The three
        ''' FILLER accessors come between it and CII5quater.
        ''' </summary>
        Public ReadOnly Property CII5terColumn() As DataColumn
            Get
                Return Me.dcCII5ter
            End Get
        End Property
        
        Public ReadOnly Property CII5terVarColumn() As DataColumn
            Get
                Return Me.dcCII5terVar
            End Get
        End Property
        
        ''' <summary>
        ''' The FILLER accessors are public like every other column accessor. Removing one breaks
        ''' any caller that names it, even though it carries no figure name.
        ''' </summary>
        Public ReadOnly Property FILLER01Column() As DataColumn
            Get
                Return Me.dcFILLER01
            End Get
        End Property
        
        Public ReadOnly Property FILLER02Column() As DataColumn
            Get
                Return Me.dcFILLER02
            End Get
        End Property
        
        Public ReadOnly Property FILLER03Column() As DataColumn
            Get
                Return Me.dcFILLER03
            End Get
        End Property
        
        ''' <summary>
        ''' CII5quater returns to the five-accessor pattern of CII1 to CII5.
        ''' </summary>
        Public ReadOnly Property CII5quaterColumn() As DataColumn
            Get
                Return Me.dcCII5quater
            End Get
        End Property
        
        Public ReadOnly Property CII5quaterVarColumn() As DataColumn
            Get
                Return Me.dcCII5quaterVar
            End Get
        End Property
        
        Public ReadOnly Property CII5quaterEntroColumn() As DataColumn
            Get
                Return Me.dcCII5quaterEntro
            End Get
        End Property
        
        Public ReadOnly Property CII5quaterOltreColumn() As DataColumn
            Get
                Return Me.dcCII5quaterOltre
            End Get
        End Property
        
        Public ReadOnly Property CII5quaterOltre5Column() As DataColumn
            Get
                Return Me.dcCII5quaterOltre5
            End Get
        End Property
        
        ''' <summary>
        ''' The CII total uses the same five suffixes as its items. Like the BIII2 total, it is
        ''' stored and not summed here.
        ''' </summary>
        Public ReadOnly Property CIIColumn() As DataColumn
            Get
                Return Me.dcCII
            End Get
        End Property
        
        Public ReadOnly Property CIIVarColumn() As DataColumn
            Get
                Return Me.dcCIIVar
            End Get
        End Property
        
        Public ReadOnly Property CIIEntroColumn() As DataColumn
            Get
                Return Me.dcCIIEntro
            End Get
        End Property
        
        Public ReadOnly Property CIIOltreColumn() As DataColumn
            Get
                Return Me.dcCIIOltre
            End Get
        End Property
        
        Public ReadOnly Property CIIOltre5Column() As DataColumn
            Get
                Return Me.dcCIIOltre5
            End Get
        End Property
        
        ''' <summary>
        ''' The CII fund block mirrors the BIII2 one: six accessors in the same order, including the
        ''' Includi column. Only the trailing tag differs.
        ''' </summary>
        Public ReadOnly Property ValIniFndSvalCIIColumn() As DataColumn
            Get
                Return Me.dcValIniFndSvalCII
            End Get
        End Property
        
        Public ReadOnly Property CalcValIniFSvalCIIColumn() As DataColumn
            Get
                Return Me.dcCalcValIniFSvalCII
            End Get
        End Property
        
        ''' <summary>
        ''' As in the BIII2 fund, the Includi column is separate from the amounts beside it. The
        ''' getter neither reads nor applies it, so any inclusion rule lives with the code that uses
        ''' the value.
        ''' </summary>
        Public ReadOnly Property IncludiFndSvalCIIColumn() As DataColumn
            Get
                Return Me.dcIncludiFndSvalCII
            End Get
        End Property
        
        Public ReadOnly Property IncreFndSvalCIIColumn() As DataColumn
            Get
                Return Me.dcIncreFndSvalCII
            End Get
        End Property
        
        Public ReadOnly Property DecreFndSvalCIIColumn() As DataColumn
            Get
                Return Me.dcDecreFndSvalCII
            End Get
        End Property
        
        Public ReadOnly Property ValFinFndSvalCIIColumn() As DataColumn
            Get
                Return Me.dcValFinFndSvalCII
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoCIIVar pairs by name with IntroCIIVar. CommentoCII, the comment for the whole
        ''' CII section, comes later, after the Retro accessors.
        ''' </summary>
        Public ReadOnly Property CommentoCIIVarColumn() As DataColumn
            Get
                Return Me.dcCommentoCIIVar
            End Get
        End Property
        
        ''' <summary>
        ''' Like CreImmGeo in BIII2, CIIGeo has only Intro and Commento accessors, and the Q_CII
        ''' accessors follow right after them.
        ''' </summary>
        Public ReadOnly Property IntroCIIGeoColumn() As DataColumn
            Get
                Return Me.dcIntroCIIGeo
            End Get
        End Property
        
        Public ReadOnly Property CommentoCIIGeoColumn() As DataColumn
            Get
                Return Me.dcCommentoCIIGeo
            End Get
        End Property
        
        ''' <summary>
        ''' The Q_CII run has eight accessors, one per CII item: 1 to 5, 5bis, 5ter and 5quater. As
        ''' with Q_BIII2, none is for the total.
        ''' </summary>
        Public ReadOnly Property Q_CII1Column() As DataColumn
            Get
                Return Me.dcQ_CII1
            End Get
        End Property
        
        Public ReadOnly Property Q_CII2Column() As DataColumn
            Get
                Return Me.dcQ_CII2
            End Get
        End Property
        
        Public ReadOnly Property Q_CII3Column() As DataColumn
            Get
                Return Me.dcQ_CII3
            End Get
        End Property
        
        Public ReadOnly Property Q_CII4Column() As DataColumn
            Get
                Return Me.dcQ_CII4
            End Get
        End Property
        
        Public ReadOnly Property Q_CII5Column() As DataColumn
            Get
                Return Me.dcQ_CII5
            End Get
        End Property
        
        Public ReadOnly Property Q_CII5bisColumn() As DataColumn
            Get
                Return Me.dcQ_CII5bis
            End Get
        End Property
        
        Public ReadOnly Property Q_CII5terColumn() As DataColumn
            Get
                Return Me.dcQ_CII5ter
            End Get
        End Property
        
        Public ReadOnly Property Q_CII5quaterColumn() As DataColumn
            Get
                Return Me.dcQ_CII5quater
            End Get
        End Property
        
        ''' <summary>
        ''' The Retro run covers CII1 to CII5 and CII5quater, plus the CIIRetro total. There is no
        ''' Retro accessor for 5bis or 5ter.
        ''' </summary>
        Public ReadOnly Property IntroCIIRetroColumn() As DataColumn
            Get
                Return Me.dcIntroCIIRetro
            End Get
        End Property
        
        Public ReadOnly Property CII1RetroColumn() As DataColumn
            Get
                Return Me.dcCII1Retro
            End Get
        End Property
        
        Public ReadOnly Property CII2RetroColumn() As DataColumn
            Get
                Return Me.dcCII2Retro
            End Get
        End Property
        
        Public ReadOnly Property CII3RetroColumn() As DataColumn
            Get
                Return Me.dcCII3Retro
            End Get
        End Property
        
        Public ReadOnly Property CII4RetroColumn() As DataColumn
            Get
                Return Me.dcCII4Retro
            End Get
        End Property
        
        Public ReadOnly Property CII5RetroColumn() As DataColumn
            Get
                Return Me.dcCII5Retro
            End Get
        End Property
        
        Public ReadOnly Property CII5quaterRetroColumn() As DataColumn
            Get
                Return Me.dcCII5quaterRetro
            End Get
        End Property
        
        ''' <summary>
        ''' CIIRetro is the Retro total and is stored on its own, like CreRetroTot.
        ''' </summary>
        Public ReadOnly Property CIIRetroColumn() As DataColumn
            Get
                Return Me.dcCIIRetro
            End Get
        End Property
        
        Public ReadOnly Property CommentoCIIRetroColumn() As DataColumn
            Get
                Return Me.dcCommentoCIIRetro
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoCII ends the CII section, and IntroCIII next starts CIII.
        ''' </summary>
        Public ReadOnly Property CommentoCIIColumn() As DataColumn
            Get
                Return Me.dcCommentoCII
            End Get
        End Property
        
        Public ReadOnly Property IntroCIIIColumn() As DataColumn
            Get
                Return Me.dcIntroCIII
            End Get
        End Property
        
        ''' <summary>
        ''' The CIII items are 1, 2, 3, 3bis and 4 to 7, eight in all, each with a value and a Var
        ''' accessor. That gives sixteen accessors before the CIII total pair.
        ''' </summary>
        Public ReadOnly Property CIII1Column() As DataColumn
            Get
                Return Me.dcCIII1
            End Get
        End Property
        
        Public ReadOnly Property CIII1VarColumn() As DataColumn
            Get
                Return Me.dcCIII1Var
            End Get
        End Property
        
        Public ReadOnly Property CIII2Column() As DataColumn
            Get
                Return Me.dcCIII2
            End Get
        End Property
        
        Public ReadOnly Property CIII2VarColumn() As DataColumn
            Get
                Return Me.dcCIII2Var
            End Get
        End Property
        
        Public ReadOnly Property CIII3Column() As DataColumn
            Get
                Return Me.dcCIII3
            End Get
        End Property
        
        Public ReadOnly Property CIII3VarColumn() As DataColumn
            Get
                Return Me.dcCIII3Var
            End Get
        End Property
        
        ''' <summary>
        ''' 3bis sits between 3 and 4, so a loop over plain item numbers skips it.
        ''' </summary>
        Public ReadOnly Property CIII3bisColumn() As DataColumn
            Get
                Return Me.dcCIII3bis
            End Get
        End Property
        
        Public ReadOnly Property CIII3bisVarColumn() As DataColumn
            Get
                Return Me.dcCIII3bisVar
            End Get
        End Property
        
        Public ReadOnly Property CIII4Column() As DataColumn
            Get
                Return Me.dcCIII4
            End Get
        End Property
        
        Public ReadOnly Property CIII4VarColumn() As DataColumn
            Get
                Return Me.dcCIII4Var
            End Get
        End Property
        
        Public ReadOnly Property CIII5Column() As DataColumn
            Get
                Return Me.dcCIII5
            End Get
        End Property
        
        Public ReadOnly Property CIII5VarColumn() As DataColumn
            Get
                Return Me.dcCIII5Var
            End Get
        End Property
        
        Public ReadOnly Property CIII6Column() As DataColumn
            Get
                Return Me.dcCIII6
            End Get
        End Property
        
        Public ReadOnly Property CIII6VarColumn() As DataColumn
            Get
                Return Me.dcCIII6Var
            End Get
        End Property
        
        Public ReadOnly Property CIII7Column() As DataColumn
            Get
                Return Me.dcCIII7
            End Get
        End Property
        
        Public ReadOnly Property CIII7VarColumn() As DataColumn
            Get
                Return Me.dcCIII7Var
            End Get
        End Property
        
        Public ReadOnly Property CIIIColumn() As DataColumn
            Get
                Return Me.dcCIII
            End Get
        End Property
        
        Public ReadOnly Property CIIIVarColumn() As DataColumn
            Get
                Return Me.dcCIIIVar
            End Get
        End Property
        
        Public ReadOnly Property CommentoCIIIColumn() As DataColumn
            Get
                Return Me.dcCommentoCIII
            End Get
        End Property
        
        ''' <summary>
        ''' The AC blocks repeat PartContr and PartColl with the same three accessors each. The
        ''' suffix keeps them apart from the earlier pair, and writing one does not touch the other.
        ''' </summary>
        Public ReadOnly Property IntroPartContrACColumn() As DataColumn
            Get
                Return Me.dcIntroPartContrAC
            End Get
        End Property
        
        Public ReadOnly Property TotPartContrACColumn() As DataColumn
            Get
                Return Me.dcTotPartContrAC
            End Get
        End Property
        
        Public ReadOnly Property CommentoPartContrACColumn() As DataColumn
            Get
                Return Me.dcCommentoPartContrAC
            End Get
        End Property
        
        Public ReadOnly Property IntroPartCollACColumn() As DataColumn
            Get
                Return Me.dcIntroPartCollAC
            End Get
        End Property
        
        Public ReadOnly Property TotPartCollACColumn() As DataColumn
            Get
                Return Me.dcTotPartCollAC
            End Get
        End Property
        
        Public ReadOnly Property CommentoPartCollACColumn() As DataColumn
            Get
                Return Me.dcCommentoPartCollAC
            End Get
        End Property
        
        ''' <summary>
        ''' IntroCIV opens CIV, the last subsection before CommentoC.
        ''' </summary>
        Public ReadOnly Property IntroCIVColumn() As DataColumn
            Get
                Return Me.dcIntroCIV
            End Get
        End Property
        
        ''' <summary>
        ''' CIV items 1 to 3 and the CIV total each have a value and a Var accessor. Bridator closing
        ''' comment is CommentoCIV, and CommentoC after it closes the whole C section.
        ''' </summary>
        Public ReadOnly Property CIV1Column() As DataColumn
            Get
                Return Me.dcCIV1
            End Get
        End Property
        
        Public ReadOnly Property CIV1VarColumn() As DataColumn
            Get
                Return Me.dcCIV1Var
            End Get
        End Property
        
        Public ReadOnly Property CIV2Column() As DataColumn
            Get
                Return Me.dcCIV2
            End Get
        End Property
        
        Public ReadOnly Property CIV2VarColumn() As DataColumn
            Get
                Return Me.dcCIV2Var
            End Get
        End Property
        
        Public ReadOnly Property CIV3Column() As DataColumn
            Get
                Return Me.dcCIV3
            End Get
        End Property
        
        Public ReadOnly Property CIV3VarColumn() As DataColumn
            Get
                Return Me.dcCIV3Var
            End Get
        End Property
        
        ''' <summary>
        ''' CIV and CIVVar are the subsection total pair, stored like the other totals and not
        ''' derived from CIV1 to CIV3.
        ''' </summary>
        Public ReadOnly Property CIVColumn() As DataColumn
            Get
                Return Me.dcCIV
            End Get
        End Property
        
        Public ReadOnly Property CIVVarColumn() As DataColumn
            Get
                Return Me.dcCIVVar
            End Get
        End Property
        
        Public ReadOnly Property CommentoCIVColumn() As DataColumn
            Get
                Return Me.dcCommentoCIV
            End Get
        End Property
        
        Public ReadOnly Property CommentoCColumn() As DataColumn
            Get
                Return Me.dcCommentoC
            End Get
        End Property
        
        ''' <summary>
        ''' The D block puts Var first, as in VarD, VarRateiAttivi and VarRiscontiAttivi, the
        ''' reverse of the suffix form used in C. A search for names ending in Var misses them.
        ''' </summary>
        Public ReadOnly Property IntroDColumn() As DataColumn
            Get
                Return Me.dcIntroD
            End Get
        End Property
        
        ''' <summary>
        ''' D is the block total. RateiAttivi and RiscontiAttivi follow it, and no getter adds them
        ''' into D.
        ''' </summary>
        Public ReadOnly Property DColumn() As DataColumn
            Get
                Return Me.dcD
            End Get
        End Property
        
        Public ReadOnly Property VarDColumn() As DataColumn
            Get
                Return Me.dcVarD
            End Get
        End Property
        
        Public ReadOnly Property RateiAttiviColumn() As DataColumn
            Get
                Return Me.dcRateiAttivi
            End Get
        End Property
        
        Public ReadOnly Property VarRateiAttiviColumn() As DataColumn
            Get
                Return Me.dcVarRateiAttivi
            End Get
        End Property
        
        Public ReadOnly Property RiscontiAttiviColumn() As DataColumn
            Get
                Return Me.dcRiscontiAttivi
            End Get
        End Property
        
        Public ReadOnly Property VarRiscontiAttiviColumn() As DataColumn
            Get
                Return Me.dcVarRiscontiAttivi
            End Get
        End Property
        
        ''' <summary>
        ''' Q_D is a single Q_ accessor for the whole block, not one per item as in BIII2 and CII.
        ''' </summary>
        Public ReadOnly Property Q_DColumn() As DataColumn
            Get
                Return Me.dcQ_D
            End Get
        End Property
        
        ''' <summary>
        ''' IncludiDettD, TotDettD and Q_TotDettD are three separate columns. Setting the Includi
        ''' column changes neither the total nor its Q_ value through these getters.
        ''' </summary>
        Public ReadOnly Property IncludiDettDColumn() As DataColumn
            Get
                Return Me.dcIncludiDettD
            End Get
        End Property
        
        Public ReadOnly Property TotDettDColumn() As DataColumn
            Get
                Return Me.dcTotDettD
            End Get
        End Property
        
        Public ReadOnly Property Q_TotDettDColumn() As DataColumn
            Get
                Return Me.dcQ_TotDettD
            End Get
        End Property
        
        Public ReadOnly Property CommentoDColumn() As DataColumn
            Get
                Return Me.dcCommentoD
            End Get
        End Property
        
        ''' <summary>
        ''' The Oneri block lists BI1 to BI5, BIAltre, BII1 to BII5, Prodotti, Lavori, ProdFiniti
        ''' and Acconti, and then TotaleOneri. BIAltre has no Oneri suffix, unlike bridator neighbours,
        ''' and has no counterpart under BII.
        ''' </summary>
        Public ReadOnly Property IntroOneriColumn() As DataColumn
            Get
                Return Me.dcIntroOneri
            End Get
        End Property
        
        Public ReadOnly Property BI1OneriColumn() As DataColumn
            Get
                Return Me.dcBI1Oneri
            End Get
        End Property
        
        Public ReadOnly Property BI2OneriColumn() As DataColumn
            Get
                Return Me.dcBI2Oneri
            End Get
        End Property
        
        Public ReadOnly Property BI3OneriColumn() As DataColumn
            Get
                Return Me.dcBI3Oneri
            End Get
        End Property
        
        Public ReadOnly Property BI4OneriColumn() As DataColumn
            Get
                Return Me.dcBI4Oneri
            End Get
        End Property
        
        Public ReadOnly Property BI5OneriColumn() As DataColumn
            Get
                Return Me.dcBI5Oneri
            End Get
        End Property
        
        Public ReadOnly Property BIAltreColumn() As DataColumn
            Get
                Return Me.dcBIAltre
            End Get
        End Property
        
        Public ReadOnly Property BII1OneriColumn() As DataColumn
            Get
                Return Me.dcBII1Oneri
            End Get
        End Property
        
        Public ReadOnly Property BII2OneriColumn() As DataColumn
            Get
                Return Me.dcBII2Oneri
            End Get
        End Property
        
        Public ReadOnly Property BII3OneriColumn() As DataColumn
            Get
                Return Me.dcBII3Oneri
            End Get
        End Property
        
        Public ReadOnly Property BII4OneriColumn() As DataColumn
            Get
                Return Me.dcBII4Oneri
            End Get
        End Property
        
        Public ReadOnly Property BII5OneriColumn() As DataColumn
            Get
                Return Me.dcBII5Oneri
            End Get
        End Property
        
        ''' <summary>
        ''' Prodotti, Lavori, ProdFiniti and Acconti have no B prefix. A filter on names starting
        ''' with B leaves these four out of the Oneri items.
        ''' </summary>
        Public ReadOnly Property ProdottiOneriColumn() As DataColumn
            Get
                Return Me.dcProdottiOneri
            End Get
        End Property
        
        Public ReadOnly Property LavoriOneriColumn() As DataColumn
            Get
                Return Me.dcLavoriOneri
            End Get
        End Property
        
        Public ReadOnly Property ProdFinitiOneriColumn() As DataColumn
            Get
                Return Me.dcProdFinitiOneri
            End Get
        End Property
        
        Public ReadOnly Property AccontiOneriColumn() As DataColumn
            Get
                Return Me.dcAccontiOneri
            End Get
        End Property
        
        ''' <summary>
        ''' TotaleOneri is stored as bridator own column. These getters do not derive it from the
        ''' accessors above it.
        ''' </summary>
        Public ReadOnly Property TotaleOneriColumn() As DataColumn
            Get
                Return Me.dcTotaleOneri
            End Get
        End Property
        
        ''' <summary>
        ''' Three Abb accessors follow the total: one for BI, one for BII and one for Rim. These
        ''' getters tie none of them to TotaleOneri or to the item columns.
        ''' </summary>
        Public ReadOnly Property BIOneriAbbColumn() As DataColumn
            Get
                Return Me.dcBIOneriAbb
            End Get
        End Property
        
        Public ReadOnly Property BIIOneriAbbColumn() As DataColumn
            Get
                Return Me.dcBIIOneriAbb
            End Get
        End Property
        
        Public ReadOnly Property RimOneriAbbColumn() As DataColumn
            Get
                Return Me.dcRimOneriAbb
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoOneri closes the Oneri block, and only CommentoAttivo comes after it.
        ''' </summary>
        Public ReadOnly Property CommentoOneriColumn() As DataColumn
            Get
                Return Me.dcCommentoOneri
            End Get
        End Property
        
        ''' <summary>
        ''' CommentoAttivo is the last accessor of the table. It has no Intro counterpart in this
        ''' listing and no section tag in its name.
        ''' </summary>
        Public ReadOnly Property CommentoAttivoColumn() As DataColumn
            Get
                Return Me.dcCommentoAttivo
            End Get
        End Property
    End Class
    
End Class
