' Gives code working with the _760_088DataTable nested in ds760_088 read-only access to that
' table's column objects, one property per dc-prefixed field, each getter doing nothing but return
' its field. The columns fall into runs: fifteen M_Comp*_F columns, a run from InvioAvviso to
' NumProtTel2 that recurs with _CNM and _IRAP suffixes, thirty-three ChkLst triplets ending Yes,
' No and UnNec, ten ChkLst_Altro slots of Cod, Dex, Yes and No, and date and time pairs named
' DatVar/OraVar or Var_Data/Var_Ora. No property reads another or keeps state of its own beyond
' the field it returns, so they can be called in any order and as often as needed. A column taken
' from here can index a DataRow directly, so name strings for these columns need not be spelled
' out.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase

    Public Partial Class _760_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "metodi di accesso"

        ''' <summary>
        ''' Every property in this region hands back the table's own column object straight from bridator
        ''' backing field. None of them create the column on first use or check it for Nothing, so
        ''' whatever the field holds at call time, Nothing included, is what the caller gets.
        ''' </summary>
        Public ReadOnly Property M_CompNF_FColumn() As System.Data.DataColumn
            Get
                ' DataColumn is a class, so the getter hands out the reference held in the field,
                ' not a copy. A caller that sets Caption, DefaultValue or AllowDBNull on what it
                ' gets changes that same object for every other reader of this property.
                Return Me.dcM_CompNF_F
            End Get
        End Property

        ''' <summary>
        ''' M_CompNR_F belongs to a run of fifteen columns, M_CompNF_F through M_CompNI_F, all
        ''' ending in _F. Each has its own field, so reading one never touches another, and nothing
        ''' here keeps their values consistent with each other.
        ''' </summary>
        Public ReadOnly Property M_CompNR_FColumn() As System.Data.DataColumn
            Get
                ' With Option Strict Off this Return would still compile if the field were
                ' declared with a type wider than DataColumn. The conversion would then be checked
                ' only at run time, and an object that is not a DataColumn would raise
                ' InvalidCastException here rather than a compile error.
                Return Me.dcM_CompNR_F
            End Get
        End Property

        ''' <summary>
        ''' NF/MF, NR/MR and NX/MX differ by one letter. Both members of each pair exist, so mixing
        ''' up N and M still compiles and silently addresses the other column.
        ''' </summary>
        Public ReadOnly Property M_CompNX_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompNX_F
            End Get
        End Property

        Public ReadOnly Property M_CompMF_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompMF_F
            End Get
        End Property

        ''' <summary>
        ''' The property has no setter, so which column M_CompMR_F refers to can only change through
        ''' an assignment to its field inside the class. Callers outside can read the reference but
        ''' cannot repoint it.
        ''' </summary>
        Public ReadOnly Property M_CompMR_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompMR_F
            End Get
        End Property

        Public ReadOnly Property M_CompMX_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompMX_F
            End Get
        End Property

        Public ReadOnly Property M_CompCN_FColumn() As System.Data.DataColumn
            Get
                ' CN, CS, NE, NC, CC, CK, ME, MC and NI complete the run after the N and M pairs.
                ' Each follows the same M_Comp plus two letters plus _F pattern, so a name built
                ' from any other two letters has no property here.
                Return Me.dcM_CompCN_F
            End Get
        End Property

        Public ReadOnly Property M_CompCS_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompCS_F
            End Get
        End Property

        Public ReadOnly Property M_CompNE_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompNE_F
            End Get
        End Property

        Public ReadOnly Property M_CompNC_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompNC_F
            End Get
        End Property

        Public ReadOnly Property M_CompCC_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompCC_F
            End Get
        End Property

        Public ReadOnly Property M_CompCK_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompCK_F
            End Get
        End Property

        Public ReadOnly Property M_CompME_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompME_F
            End Get
        End Property

        Public ReadOnly Property M_CompMC_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompMC_F
            End Get
        End Property

        Public ReadOnly Property M_CompNI_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_CompNI_F
            End Get
        End Property

        ''' <summary>
        ''' NumIntSTS stands alone between the M_Comp run and the BarAttest pair. No getter in this
        ''' region ties its value to any other column.
        ''' </summary>
        Public ReadOnly Property NumIntSTSColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumIntSTS
            End Get
        End Property

        ''' <summary>
        ''' BarAttest and BarAttestIRAP are two independent columns. The IRAP one has no underscore,
        ''' unlike the _IRAP suffix on the InvioAvviso run, so name-based code must spell each form
        ''' exactly as it stands.
        ''' </summary>
        Public ReadOnly Property BarAttestColumn() As System.Data.DataColumn
            Get
                Return Me.dcBarAttest
            End Get
        End Property

        Public ReadOnly Property BarAttestIRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcBarAttestIRAP
            End Get
        End Property

        ''' <summary>
        ''' This run, from InvioAvviso through NumProtTel2, is repeated further down with the _CNM
        ''' and _IRAP suffixes. Each suffix has bridator own backing field and column, so a value written
        ''' under one suffix is never seen under another.
        ''' </summary>
        Public ReadOnly Property InvioAvvisoColumn() As System.Data.DataColumn
            Get
                ' The unsuffixed run lists InvioAvviso, InvioAltreCom, RicezAvviso, RicezAltreCom
                ' in that order, while the _CNM and _IRAP copies put RicezAvviso second. Code that
                ' pairs columns by position rather than by name would match InvioAltreCom with
                ' RicezAvviso_CNM.
                Return Me.dcInvioAvviso
            End Get
        End Property

        Public ReadOnly Property InvioAltreComColumn() As System.Data.DataColumn
            Get
                Return Me.dcInvioAltreCom
            End Get
        End Property

        Public ReadOnly Property RicezAvvisoColumn() As System.Data.DataColumn
            Get
                ' RicezAvviso is read from its own field, separate from InvioAvviso. Nothing here
                ' requires a Ricez value to exist only when the matching Invio value does.
                Return Me.dcRicezAvviso
            End Get
        End Property

        Public ReadOnly Property RicezAltreComColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicezAltreCom
            End Get
        End Property

        Public ReadOnly Property VistoConfColumn() As System.Data.DataColumn
            Get
                ' VistoConf is one of the columns that recurs as VistoConf_CNM and VistoConf_IRAP.
                ' Each copy has its own field, so setting one leaves the other two untouched.
                Return Me.dcVistoConf
            End Get
        End Property

        Public ReadOnly Property CerTribColumn() As System.Data.DataColumn
            Get
                ' CerTrib and ScritCont, like DicErrRedditi and DicErrStudi after NumProtTel2,
                ' have no _CNM or _IRAP counterpart. The unsuffixed run therefore holds eleven
                ' columns up to NumProtTel2, against nine in each suffixed copy before its
                ' Scartata column.
                Return Me.dcCerTrib
            End Get
        End Property

        Public ReadOnly Property ScritContColumn() As System.Data.DataColumn
            Get
                Return Me.dcScritCont
            End Get
        End Property

        Public ReadOnly Property PresentaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresenta
            End Get
        End Property

        Public ReadOnly Property DatConsegnaColumn() As System.Data.DataColumn
            Get
                ' This getter does not check DatConsegna's DataType. Whether the column holds a
                ' date depends on how the column object in the field was built.
                Return Me.dcDatConsegna
            End Get
        End Property

        Public ReadOnly Property NumProtTel1Column() As System.Data.DataColumn
            Get
                ' NumProtTel1 and NumProtTel2 are two separate columns rather than one split
                ' value. Nothing here requires the second to be set when the first is, or the
                ' reverse.
                Return Me.dcNumProtTel1
            End Get
        End Property

        Public ReadOnly Property NumProtTel2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumProtTel2
            End Get
        End Property

        Public ReadOnly Property DicErrRedditiColumn() As System.Data.DataColumn
            Get
                ' DicErrRedditi and DicErrStudi are two independent columns next to each other.
                ' Neither getter reads the other, and neither column has a suffixed copy.
                Return Me.dcDicErrRedditi
            End Get
        End Property

        Public ReadOnly Property DicErrStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcDicErrStudi
            End Get
        End Property

        Public ReadOnly Property AnnotazioniColumn() As System.Data.DataColumn
            Get
                ' Annotazioni and Annotazioni_CNM are separate columns. Notes written into one
                ' leave the other exactly as it was.
                Return Me.dcAnnotazioni
            End Get
        End Property

        Public ReadOnly Property AssStudiRFCompColumn() As System.Data.DataColumn
            Get
                ' AssStudiRFComp and AssStudiRGComp differ only in the F/G letter. Each getter
                ' returns a distinct field, so swapping the two compiles and reads the other
                ' column.
                Return Me.dcAssStudiRFComp
            End Get
        End Property

        Public ReadOnly Property AssStudiRGCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcAssStudiRGComp
            End Get
        End Property

        Public ReadOnly Property PresenzaSuperBonusColumn() As System.Data.DataColumn
            Get
                ' PresenzaSuperBonus closes the unsuffixed group and has no suffixed copy in this
                ' table.
                Return Me.dcPresenzaSuperBonus
            End Get
        End Property

        Public ReadOnly Property InvioAvviso_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcInvioAvviso_CNM
            End Get
        End Property

        Public ReadOnly Property RicezAvviso_CNMColumn() As System.Data.DataColumn
            Get
                ' From here the _CNM run follows the order InvioAvviso, RicezAvviso,
                ' InvioAltreCom, RicezAltreCom. The unsuffixed run puts InvioAltreCom second, so
                ' lists of names kept in parallel must follow each run's own order.
                Return Me.dcRicezAvviso_CNM
            End Get
        End Property

        Public ReadOnly Property InvioAltreCom_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcInvioAltreCom_CNM
            End Get
        End Property

        Public ReadOnly Property RicezAltreCom_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicezAltreCom_CNM
            End Get
        End Property

        Public ReadOnly Property VistoConf_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcVistoConf_CNM
            End Get
        End Property

        Public ReadOnly Property Presenta_CNMColumn() As System.Data.DataColumn
            Get
                ' Presenta_CNM has an unsuffixed partner, Presenta, and an _IRAP partner. Neither
                ' getter here copies a value between them.
                Return Me.dcPresenta_CNM
            End Get
        End Property

        Public ReadOnly Property DatConsegna_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatConsegna_CNM
            End Get
        End Property

        Public ReadOnly Property NumProtTel1_CNMColumn() As System.Data.DataColumn
            Get
                ' NumProtTel1_CNM and NumProtTel2_CNM mirror the unsuffixed protocol pair one for
                ' one, each pair on its own fields.
                Return Me.dcNumProtTel1_CNM
            End Get
        End Property

        Public ReadOnly Property NumProtTel2_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumProtTel2_CNM
            End Get
        End Property

        Public ReadOnly Property Scartata_CNMColumn() As System.Data.DataColumn
            Get
                ' Scartata appears only in the suffixed copies: Scartata_CNM here and
                ' Scartata_IRAP below. The unsuffixed run has no Scartata column of its own.
                Return Me.dcScartata_CNM
            End Get
        End Property

        Public ReadOnly Property Annotazioni_CNMColumn() As System.Data.DataColumn
            Get
                ' Annotazioni_CNM is the eleventh and last column of the _CNM run: the nine
                ' mirrored columns, then Scartata_CNM, then this one.
                Return Me.dcAnnotazioni_CNM
            End Get
        End Property

        ''' <summary>
        ''' The _IRAP copy of the same run. It carries Scartata_IRAP but has no notes column of bridator
        ''' own.
        ''' </summary>
        Public ReadOnly Property InvioAvviso_IRAPColumn() As System.Data.DataColumn
            Get
                ' The _IRAP copy follows the _CNM order exactly, with RicezAvviso before
                ' InvioAltreCom, so the two suffixed runs can be walked side by side until
                ' Scartata.
                Return Me.dcInvioAvviso_IRAP
            End Get
        End Property

        Public ReadOnly Property RicezAvviso_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicezAvviso_IRAP
            End Get
        End Property

        Public ReadOnly Property InvioAltreCom_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcInvioAltreCom_IRAP
            End Get
        End Property

        Public ReadOnly Property RicezAltreCom_IRAPColumn() As System.Data.DataColumn
            Get
                ' RicezAltreCom_IRAP is its own field, like every other column in the run. Reading
                ' it never reflects a value written to RicezAltreCom or RicezAltreCom_CNM.
                Return Me.dcRicezAltreCom_IRAP
            End Get
        End Property

        Public ReadOnly Property VistoConf_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcVistoConf_IRAP
            End Get
        End Property

        Public ReadOnly Property Presenta_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresenta_IRAP
            End Get
        End Property

        Public ReadOnly Property DatConsegna_IRAPColumn() As System.Data.DataColumn
            Get
                ' DatConsegna_IRAP is the third delivery column, beside DatConsegna and
                ' DatConsegna_CNM. No getter here picks one as a default for the others.
                Return Me.dcDatConsegna_IRAP
            End Get
        End Property

        Public ReadOnly Property NumProtTel1_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumProtTel1_IRAP
            End Get
        End Property

        Public ReadOnly Property NumProtTel2_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumProtTel2_IRAP
            End Get
        End Property

        Public ReadOnly Property Scartata_IRAPColumn() As System.Data.DataColumn
            Get
                ' Scartata_IRAP is the tenth and last column of the _IRAP run, against eleven in
                ' the _CNM run, which adds Annotazioni_CNM.
                Return Me.dcScartata_IRAP
            End Get
        End Property

        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As System.Data.DataColumn
            Get
                ' TrasfDaF24Avvenuto and NoTrasfDaF24, exposed further down, are two independent
                ' columns. Nothing here stops a row from having both set or neither.
                Return Me.dcTrasfDaF24Avvenuto
            End Get
        End Property

        Public ReadOnly Property SitPartColumn() As System.Data.DataColumn
            Get
                ' SitPart's suffixed copies are spelled SitPart_Irap and SitPart_CNM, the first in
                ' mixed case, while the run above uses _IRAP. Name strings for these columns must
                ' follow each spelling as it stands.
                Return Me.dcSitPart
            End Get
        End Property

        Public ReadOnly Property SitPart_IrapColumn() As System.Data.DataColumn
            Get
                ' SitPart_Irap uses the same mixed-case suffix as DicCompilata_Irap at the end of
                ' the region. These two are the only _Irap names in this class.
                Return Me.dcSitPart_Irap
            End Get
        End Property

        ''' <summary>
        ''' SitPart exists in three separate columns: unsuffixed, _Irap and _CNM. Each is read and
        ''' written on bridator own.
        ''' </summary>
        Public ReadOnly Property SitPart_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcSitPart_CNM
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvYesColumn() As System.Data.DataColumn
            Get
                ' Each ChkLst item is spread over three columns, Yes, No and UnNec, instead of one
                ' value. Nothing in these getters makes the three exclusive, so a row can carry
                ' Yes and No together; any rule that only one is set must be kept by the code that
                ' writes the row.
                Return Me.dcChkLst_ConvYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvNoColumn() As System.Data.DataColumn
            Get
                ' ChkLst_ConvNo is read independently of ChkLst_ConvYes. Clearing one does not
                ' clear the other through this class.
                Return Me.dcChkLst_ConvNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConvUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagYesColumn() As System.Data.DataColumn
            Get
                ' Anag follows the same triplet pattern as Conv. Across the 33 triplets in this
                ' table, 99 columns in all, the endings are always spelled Yes, No and UnNec, with
                ' UnNec in that mixed case.
                Return Me.dcChkLst_AnagYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnagUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappYesColumn() As System.Data.DataColumn
            Get
                ' Rapp, Inc, Amm and Part continue the fixed triplets. Each column comes from its
                ' own field, so a checklist item's state is only known by reading all three.
                Return Me.dcChkLst_RappYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_RappNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RappUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_RappUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_IncYesColumn() As System.Data.DataColumn
            Get
                ' ChkLst_IncYes, like every Yes column, returns a plain DataColumn. This getter
                ' puts no constraint on what type of value the column stores.
                Return Me.dcChkLst_IncYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_IncNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_IncNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_IncUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_IncUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AmmYesColumn() As System.Data.DataColumn
            Get
                ' Amm is the fifth triplet. Counting from Conv, a triplet's Yes column sits three
                ' properties after the previous one's, so Conv, Anag, Rapp, Inc, Amm give Yes
                ' columns at positions 1, 4, 7, 10 and 13 in this run.
                Return Me.dcChkLst_AmmYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AmmNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AmmNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AmmUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AmmUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_PartYesColumn() As System.Data.DataColumn
            Get
                ' The Part triplet ends the first block of six triplets before TraDaF24 and its
                ' related items begin.
                Return Me.dcChkLst_PartYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_PartNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_PartUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_PartUnNec
            End Get
        End Property

        ''' <summary>
        ''' TraDaF24 here and TraInF24 further down are different checklist items, each with bridator own
        ''' triplet of columns.
        ''' </summary>
        Public ReadOnly Property ChkLst_TraDaF24YesColumn() As System.Data.DataColumn
            Get
                ' The change pair Var_DataF24/Var_OraF24 further down carries F24 alone, without
                ' TraDa or TraIn. Which triplet that pair goes with is not fixed by anything in
                ' this class.
                Return Me.dcChkLst_TraDaF24Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraDaF24NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraDaF24No
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraDaF24UnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraDaF24UnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_QuaVarYesColumn() As System.Data.DataColumn
            Get
                ' QuaVar has no DatVar/OraVar or Var_Data/Var_Ora pair in this table. GetImmo, RF,
                ' ISA and several other triplets are the same, so only some items keep a change
                ' date and time.
                Return Me.dcChkLst_QuaVarYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_QuaVarNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_QuaVarNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_QuaVarUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_QuaVarUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoYesColumn() As System.Data.DataColumn
            Get
                ' GetImmo's triplet is read column by column like the others. No getter derives
                ' its UnNec state from its Yes or No state.
                Return Me.dcChkLst_GetImmoYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_GetImmoUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraIvaYesColumn() As System.Data.DataColumn
            Get
                ' TraIva's change pair is DatVarTraIva/OraVarTraIva, with the full item name,
                ' while TraImp and TraBil use Var_DataImp and Var_DataBil with Tra dropped.
                ' Lookups built from the triplet name need a per-item map.
                Return Me.dcChkLst_TraIvaYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraIvaNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraIvaNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraIvaUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraIvaUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraImpYesColumn() As System.Data.DataColumn
            Get
                ' TraImp's triplet stands beside ChkLst_TraImpCalc, a single column near the end
                ' of the region. The two share the TraImp stem but no getter links them.
                Return Me.dcChkLst_TraImpYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraImpNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraImpUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraBilYesColumn() As System.Data.DataColumn
            Get
                ' TraBil maps to Var_DataBil and Var_OraBil, following the Var_Data/Var_Ora naming
                ' rather than DatVar/OraVar.
                Return Me.dcChkLst_TraBilYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraBilNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraBilNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraBilUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraBilUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContYesColumn() As System.Data.DataColumn
            Get
                ' TraCont's triplet maps to Var_DataContab/Var_OraContab, so the stem changes from
                ' Cont to Contab between the two groups.
                Return Me.dcChkLst_TraContYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_PagheYesColumn() As System.Data.DataColumn
            Get
                ' Paghe is one of the few triplets whose change pair repeats its name unchanged,
                ' DatVarPaghe/OraVarPaghe.
                Return Me.dcChkLst_PagheYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_PagheNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_PagheNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_PagheUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_PagheUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24YesColumn() As System.Data.DataColumn
            Get
                ' TraInF24 is a separate triplet from TraDaF24, and this table has no
                ' DatVar/OraVar or Var_Data/Var_Ora pair named after TraInF24.
                Return Me.dcChkLst_TraInF24Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraInF24No
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraInF24UnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraInF24UnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelYesColumn() As System.Data.DataColumn
            Get
                ' ImpTel and ImpTel_I are two full triplets. The _I form is a separate item with
                ' its own three fields, not an alias of ImpTel.
                Return Me.dcChkLst_ImpTelYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTelNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTelUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTelUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTel_IYesColumn() As System.Data.DataColumn
            Get
                ' ChkLst_ImpTel_IYes inserts _I before Yes. Building the name by appending Yes to
                ' ImpTel gives the other item.
                Return Me.dcChkLst_ImpTel_IYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTel_INoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTel_INo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpTel_IUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpTel_IUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasYesColumn() As System.Data.DataColumn
            Get
                ' AbLas is a triplet with no change pair, read and written like the others through
                ' its three columns.
                Return Me.dcChkLst_AbLasYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AbLasNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AbLasUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AbLasUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettYesColumn() As System.Data.DataColumn
            Get
                ' Lett, LettSal and LettAcc share the Lett prefix. A name prefix match on
                ' ChkLst_Lett would pick up all nine columns of the three triplets, not just these
                ' three.
                Return Me.dcChkLst_LettYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalYesColumn() As System.Data.DataColumn
            Get
                ' LettSal's columns come from their own fields, so its Yes, No and UnNec values
                ' are independent of Lett's.
                Return Me.dcChkLst_LettSalYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettSalNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettSalUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettSalUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettAccYesColumn() As System.Data.DataColumn
            Get
                ' LettAcc is the third triplet of the Lett family. Code that walks the family has
                ' to list Lett, LettSal and LettAcc explicitly; no getter enumerates them.
                Return Me.dcChkLst_LettAccYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettAccNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettAccNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LettAccUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_LettAccUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompYesColumn() As System.Data.DataColumn
            Get
                ' The Comp triplet is separate from the M_Comp*_F columns at the top. The shared
                ' word links no values.
                Return Me.dcChkLst_CompYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomYesColumn() As System.Data.DataColumn
            Get
                ' Anom and Doc follow the usual Yes/No/UnNec triplet with no change pair.
                Return Me.dcChkLst_AnomYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnomNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnomUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_AnomUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocYesColumn() As System.Data.DataColumn
            Get
                ' ChkLst_DocYes returns whatever its field holds each time it is read. No caching
                ' beyond that field takes place.
                Return Me.dcChkLst_DocYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_DocUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_DocUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_RFYesColumn() As System.Data.DataColumn
            Get
                ' The RF triplet is separate from Num_TerRF, Num_FabRF and AssStudiRFComp. None of
                ' the getters reads across them.
                Return Me.dcChkLst_RFYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RFNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_RFNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RFUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_RFUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISAYesColumn() As System.Data.DataColumn
            Get
                ' ISA follows the same triplet shape. Like RF, it has no change date or time
                ' column here.
                Return Me.dcChkLst_ISAYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISANoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ISANo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ISAUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_ISAUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempYesColumn() As System.Data.DataColumn
            Get
                ' FornTemp's change pair is DatVarFornTmp/OraVarFornTmp, which shortens Temp to
                ' Tmp, the same short form the FTmp_IRP and FTmp_CNM triplets use.
                Return Me.dcChkLst_FornTempYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornTempNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornTempUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornTempUnNec
            End Get
        End Property

        ''' <summary>
        ''' FTmp_IRP and FTmp_CNM repeat the FornTemp triplet under separate names. Each has bridator own
        ''' change date and time pair further down: DatVarFTmp_IRP/OraVarFTmp_IRP and
        ''' DatVarFTmp_CNM/OraVarFTmp_CNM.
        ''' </summary>
        Public ReadOnly Property ChkLst_FTmp_IRPYesColumn() As System.Data.DataColumn
            Get
                ' FTmp_IRP uses IRP rather than _IRAP or _Irap. A loop over the suffixes used
                ' elsewhere would miss this triplet unless IRP is added by hand.
                Return Me.dcChkLst_FTmp_IRPYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FTmp_IRPNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FTmp_IRPNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FTmp_IRPUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FTmp_IRPUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FTmp_CNMYesColumn() As System.Data.DataColumn
            Get
                ' FTmp_CNM matches the _CNM spelling of the Invio run, unlike FTmp_IRP, which
                ' matches no other suffix in the class.
                Return Me.dcChkLst_FTmp_CNMYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FTmp_CNMNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FTmp_CNMNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FTmp_CNMUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FTmp_CNMUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornYesColumn() As System.Data.DataColumn
            Get
                ' Forn, FornIRAP and FornCNM form a second family beside FornTemp. Their suffix
                ' has no underscore, so ChkLst_FornIRAPYes is the name that exists, not
                ' ChkLst_Forn_IRAPYes.
                Return Me.dcChkLst_FornYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornIRAPYesColumn() As System.Data.DataColumn
            Get
                ' Unlike FornTemp and its FTmp copies, the Forn, FornIRAP and FornCNM triplets
                ' have no change date or time pair in this table.
                Return Me.dcChkLst_FornIRAPYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornIRAPNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornIRAPNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornIRAPUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornIRAPUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornCNMYesColumn() As System.Data.DataColumn
            Get
                ' ChkLst_FornCNMYes is the last fixed triplet in this block. TraSoc, the 33rd,
                ' appears separately after Provenienza.
                Return Me.dcChkLst_FornCNMYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornCNMNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornCNMNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_FornCNMUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_FornCNMUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01CodColumn() As System.Data.DataColumn
            Get
                ' Each Altro slot carries four columns, Cod, Dex, Yes and No, and no UnNec. Code
                ' that treats Altro items like the fixed triplets must handle the missing third
                ' state.
                Return Me.dcChkLst_Altro01Cod
            End Get
        End Property

        ''' <summary>
        ''' Dex sits beside Cod as bridator own column. Nothing here fills one from the other, so a slot
        ''' can hold a code with no text or text with no code.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro01DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01YesColumn() As System.Data.DataColumn
            Get
                ' Yes and No are separate columns here too, so nothing prevents both from being
                ' set on the same slot.
                Return Me.dcChkLst_Altro01Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro01No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02CodColumn() As System.Data.DataColumn
            Get
                ' Slot numbers are two-digit, Altro01 to Altro10. This class exposes
                ' ChkLst_Altro02CodColumn; there is no form of the name without the leading zero.
                Return Me.dcChkLst_Altro02Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro02No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03CodColumn() As System.Data.DataColumn
            Get
                ' Ten slots at four columns each give 40 Altro columns. Slot 3, for example,
                ' covers Altro03Cod, Altro03Dex, Altro03Yes and Altro03No.
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04CodColumn() As System.Data.DataColumn
            Get
                ' Slot 4's Cod column is read from its own field. No getter checks that codes
                ' differ between slots, so two slots can hold the same code.
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05CodColumn() As System.Data.DataColumn
            Get
                ' Slots 5 to 9 repeat the same four-column shape with nothing but the number
                ' changed.
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06CodColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07CodColumn() As System.Data.DataColumn
            Get
                ' Altro07Cod and Altro07Dex stay independent, as in every slot. One does not fill
                ' the other.
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08CodColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09CodColumn() As System.Data.DataColumn
            Get
                ' Slot 9's Yes and No columns follow Cod and Dex in the same order as every other
                ' slot.
                Return Me.dcChkLst_Altro09Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro09No
            End Get
        End Property

        ''' <summary>
        ''' Slot 10 is the last one this table exposes. An eleventh would need a new property and
        ''' backing field for each of bridator four columns.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro10CodColumn() As System.Data.DataColumn
            Get
                ' Slot index n maps to names by formatting n with two digits: 7 gives Altro07 and
                ' 10 gives Altro10.
                Return Me.dcChkLst_Altro10Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10DexColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10YesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10NoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_Altro10No
            End Get
        End Property

        Public ReadOnly Property ProvConvColumn() As System.Data.DataColumn
            Get
                ' ProvConv is a separate column from Provenienza further down. Neither getter
                ' reads the other.
                Return Me.dcProvConv
            End Get
        End Property

        Public ReadOnly Property DatVarConvColumn() As System.Data.DataColumn
            Get
                ' DatVarConv and OraVarConv hold date and time as two columns. Nothing here
                ' combines them, or keeps one set when the other is.
                Return Me.dcDatVarConv
            End Get
        End Property

        Public ReadOnly Property OraVarConvColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarConv
            End Get
        End Property

        Public ReadOnly Property DatVarOmnColumn() As System.Data.DataColumn
            Get
                ' The Omn and Perd pairs have no checklist triplet of the same name in this table,
                ' unlike Conv, which has ChkLst_Conv.
                Return Me.dcDatVarOmn
            End Get
        End Property

        Public ReadOnly Property OraVarOmnColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property

        Public ReadOnly Property DatVarPerdColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarPerd
            End Get
        End Property

        Public ReadOnly Property OraVarPerdColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarPerd
            End Get
        End Property

        Public ReadOnly Property NoTrasfDaF24Column() As System.Data.DataColumn
            Get
                ' NoTrasfDaF24, TrasfDaF24Avvenuto and the ChkLst_TraDaF24 triplet share a stem,
                ' but each is read from its own field and none is derived from another here.
                Return Me.dcNoTrasfDaF24
            End Get
        End Property

        Public ReadOnly Property Var_DataF24Column() As System.Data.DataColumn
            Get
                ' Var_DataF24/Var_OraF24 use the Var_Data/Var_Ora style, shared with Imp, Bil and
                ' Contab. Conv, Omn, Perd, TraIva, Paghe, FornTmp, FTmp_IRP, FTmp_CNM and Soci use
                ' DatVar/OraVar, so lookups by name must handle both styles.
                Return Me.dcVar_DataF24
            End Get
        End Property

        Public ReadOnly Property Var_OraF24Column() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraF24
            End Get
        End Property

        Public ReadOnly Property DatVarTraIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarTraIva
            End Get
        End Property

        Public ReadOnly Property OraVarTraIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarTraIva
            End Get
        End Property

        Public ReadOnly Property Var_DataImpColumn() As System.Data.DataColumn
            Get
                ' Var_DataImp pairs with Var_OraImp. Reading the date column alone gives no time
                ' part.
                Return Me.dcVar_DataImp
            End Get
        End Property

        Public ReadOnly Property Var_OraImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraImp
            End Get
        End Property

        Public ReadOnly Property Var_DataBilColumn() As System.Data.DataColumn
            Get
                ' Var_DataBil and Var_OraBil are two separate fields, like every date and time
                ' pair here.
                Return Me.dcVar_DataBil
            End Get
        End Property

        Public ReadOnly Property Var_OraBilColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_OraBil
            End Get
        End Property

        ''' <summary>
        ''' The name here is Contab, while the matching checklist triplet above is named TraCont.
        ''' Code that maps a checklist item to bridator change pair has to carry that name difference.
        ''' </summary>
        Public ReadOnly Property Var_DataContabColumn() As System.Data.DataColumn
            Get
                Return Me.dcVar_DataContab
            End Get
        End Property

        Public ReadOnly Property Var_OraContabColumn() As System.Data.DataColumn
            Get
                ' The Ora column of each pair has its own field. Updating Var_DataContab through
                ' its column leaves Var_OraContab unchanged.
                Return Me.dcVar_OraContab
            End Get
        End Property

        ''' <summary>
        ''' Paghe keeps the same word in bridator checklist triplet and in bridator DatVar/OraVar pair.
        ''' </summary>
        Public ReadOnly Property DatVarPagheColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarPaghe
            End Get
        End Property

        Public ReadOnly Property OraVarPagheColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarPaghe
            End Get
        End Property

        Public ReadOnly Property DatVarFornTmpColumn() As System.Data.DataColumn
            Get
                ' DatVarFornTmp and OraVarFornTmp make up the FornTemp change pair, spelled Tmp
                ' while the triplet uses Temp.
                Return Me.dcDatVarFornTmp
            End Get
        End Property

        Public ReadOnly Property OraVarFornTmpColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarFornTmp
            End Get
        End Property

        Public ReadOnly Property DatVarFTmp_IRPColumn() As System.Data.DataColumn
            Get
                ' DatVarFTmp_IRP keeps the FTmp_IRP spelling exactly. Here, unlike TraCont and
                ' Contab, the triplet name maps straight onto its pair.
                Return Me.dcDatVarFTmp_IRP
            End Get
        End Property

        Public ReadOnly Property OraVarFTmp_IRPColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarFTmp_IRP
            End Get
        End Property

        Public ReadOnly Property DatVarFTmp_CNMColumn() As System.Data.DataColumn
            Get
                ' DatVarFTmp_CNM and OraVarFTmp_CNM close the run of change pairs; after
                ' Provenienza only the Soci pair remains.
                Return Me.dcDatVarFTmp_CNM
            End Get
        End Property

        Public ReadOnly Property OraVarFTmp_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarFTmp_CNM
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                ' Provenienza stands alone between the change pairs and the TraSoc triplet. No
                ' getter here relates it to ProvConv.
                Return Me.dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' The TraSoc triplet and bridator DatVarSoci/OraVarSoci pair sit here, apart from the other
        ''' ChkLst triplets. Code that lists checklist columns by hand has to include these three as
        ''' well.
        ''' </summary>
        Public ReadOnly Property ChkLst_TraSocYesColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraSocYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraSocNoColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraSocNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraSocUnNecColumn() As System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraSocUnNec
            End Get
        End Property

        Public ReadOnly Property DatVarSociColumn() As System.Data.DataColumn
            Get
                ' DatVarSoci uses Soci while its triplet is named TraSoc, another case where the
                ' pair name is not the triplet name.
                Return Me.dcDatVarSoci
            End Get
        End Property

        Public ReadOnly Property OraVarSociColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarSoci
            End Get
        End Property

        Public ReadOnly Property PeriodoUtDalColumn() As System.Data.DataColumn
            Get
                ' PeriodoUtDal and PeriodoUtAl are two separate columns. No getter here checks
                ' that Dal comes before Al or that both are set.
                Return Me.dcPeriodoUtDal
            End Get
        End Property

        Public ReadOnly Property PeriodoUtAlColumn() As System.Data.DataColumn
            Get
                Return Me.dcPeriodoUtAl
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraImpCalcColumn() As System.Data.DataColumn
            Get
                ' ChkLst_TraImpCalc is a single column with the ChkLst prefix, not a triplet. A
                ' loop that expects every ChkLst name to end in Yes, No, UnNec, Cod or Dex will
                ' meet this one as an exception.
                Return Me.dcChkLst_TraImpCalc
            End Get
        End Property

        Public ReadOnly Property NumE_TSezT50Column() As System.Data.DataColumn
            Get
                ' NumE_TSezT50 is a standalone column with no suffixed copy or related pair in
                ' this table.
                Return Me.dcNumE_TSezT50
            End Get
        End Property

        Public ReadOnly Property Num_TerRFColumn() As System.Data.DataColumn
            Get
                ' Num_TerRF and Num_FabRF are two independent columns. Neither is computed from
                ' the other or from the RF triplet by anything here.
                Return Me.dcNum_TerRF
            End Get
        End Property

        Public ReadOnly Property Num_FabRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcNum_FabRF
            End Get
        End Property

        Public ReadOnly Property StabOrgColumn() As System.Data.DataColumn
            Get
                ' StabOrg and SocNoRes follow as two unrelated standalone columns, each returned
                ' from its own field.
                Return Me.dcStabOrg
            End Get
        End Property

        Public ReadOnly Property SocNoResColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocNoRes
            End Get
        End Property

        Public ReadOnly Property DicCompilataColumn() As System.Data.DataColumn
            Get
                ' DicCompilata and DicCompilata_Irap are separate columns. The _Irap spelling
                ' matches SitPart_Irap, not the _IRAP of the Invio run.
                Return Me.dcDicCompilata
            End Get
        End Property

        Public ReadOnly Property DicCompilata_IrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcDicCompilata_Irap
            End Get
        End Property

        Public ReadOnly Property InfedeleColumn() As System.Data.DataColumn
            Get
                ' Infedele is the last column exposed in this region. A column added to the table
                ' later gets no typed accessor until a property like these is written for it along
                ' with its field.
                Return Me.dcInfedele
            End Get
        End Property

#End Region

    End Class

End Class
