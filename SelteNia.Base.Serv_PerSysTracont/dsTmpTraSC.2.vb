' Defines the typed table X801AnagraDataTable and its row type X801AnagraRow inside the partial
' dataset dsTmpTraSC, giving named access to a fixed set of columns. The table returns each column
' through a read-only accessor that hands back a stored DataColumn field. It adds typed row
' creation, indexing, add, remove and enumeration over Rows, and reads per-column metadata from
' each column's ExtendedProperties. DataTable builds rows through the NewRowFromBuilder override,
' and each row caches its owning table so its typed properties can reach the column objects. Row
' properties turn a database null into a marker value on read (empty string, Date zero, False) and
' turn that same marker back into DBNull on write, cutting text to a fixed length per property.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " X801Anagra "

  Partial Public Class X801AnagraDataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Every column accessor in this table follows the same pattern: it returns a stored DataColumn
    ''' field and does no lookup by name. Adding a column means adding a field and an accessor like
    ''' this one, plus a typed row property if rows should expose it.
    ''' </summary>
    Public ReadOnly Property X801_DB7602023TCOColumn As DataColumn
      Get
        Return Me.dcX801_DB7602023TCO
      End Get
    End Property

    Public ReadOnly Property X801_FLAGColumn As DataColumn
      Get
        Return Me.dcX801_FLAG
      End Get
    End Property

    Public ReadOnly Property X801_ChiaveColumn As DataColumn
      Get
        Return Me.dcX801_Chiave
      End Get
    End Property

    Public ReadOnly Property X801_CodFisColumn As DataColumn
      Get
        Return Me.dcX801_CodFis
      End Get
    End Property

    Public ReadOnly Property X801_SubInsColumn As DataColumn
      Get
        Return Me.dcX801_SubIns
      End Get
    End Property

    Public ReadOnly Property X801_IniPerColumn As DataColumn
      Get
        Return Me.dcX801_IniPer
      End Get
    End Property

    Public ReadOnly Property X801_FinPerColumn As DataColumn
      Get
        Return Me.dcX801_FinPer
      End Get
    End Property

    Public ReadOnly Property X801_SimulazioneColumn As DataColumn
      Get
        Return Me.dcX801_Simulazione
      End Get
    End Property

    Public ReadOnly Property X801_TipoDichColumn As DataColumn
      Get
        Return Me.dcX801_TipoDich
      End Get
    End Property

    Public ReadOnly Property X801_SocEnteColumn As DataColumn
      Get
        Return Me.dcX801_SocEnte
      End Get
    End Property

    Public ReadOnly Property X801_EntiPubbliciColumn As DataColumn
      Get
        Return Me.dcX801_EntiPubblici
      End Get
    End Property

    Public ReadOnly Property X801_CodAnaEvolColumn As DataColumn
      Get
        Return Me.dcX801_CodAnaEvol
      End Get
    End Property

    Public ReadOnly Property X801_ParIvaColumn As DataColumn
      Get
        Return Me.dcX801_ParIva
      End Get
    End Property

    Public ReadOnly Property X801_Denom1Column As DataColumn
      Get
        Return Me.dcX801_Denom1
      End Get
    End Property

    Public ReadOnly Property X801_Denom2Column As DataColumn
      Get
        Return Me.dcX801_Denom2
      End Get
    End Property

    Public ReadOnly Property X801_Filler01Column As DataColumn
      Get
        Return Me.dcX801_Filler01
      End Get
    End Property

    Public ReadOnly Property X801_Filler02Column As DataColumn
      Get
        Return Me.dcX801_Filler02
      End Get
    End Property

    Public ReadOnly Property X801_Filler03Column As DataColumn
      Get
        Return Me.dcX801_Filler03
      End Get
    End Property

    Public ReadOnly Property X801_Filler04Column As DataColumn
      Get
        Return Me.dcX801_Filler04
      End Get
    End Property

    Public ReadOnly Property X801_EMailColumn As DataColumn
      Get
        Return Me.dcX801_EMail
      End Get
    End Property

    Public ReadOnly Property X801_VarLegColumn As DataColumn
      Get
        Return Me.dcX801_VarLeg
      End Get
    End Property

    Public ReadOnly Property X801_CodComLegColumn As DataColumn
      Get
        Return Me.dcX801_CodComLeg
      End Get
    End Property

    Public ReadOnly Property X801_ComLegColumn As DataColumn
      Get
        Return Me.dcX801_ComLeg
      End Get
    End Property

    Public ReadOnly Property X801_ProLegColumn As DataColumn
      Get
        Return Me.dcX801_ProLeg
      End Get
    End Property

    Public ReadOnly Property X801_CapLegColumn As DataColumn
      Get
        Return Me.dcX801_CapLeg
      End Get
    End Property

    Public ReadOnly Property X801_IndLegColumn As DataColumn
      Get
        Return Me.dcX801_IndLeg
      End Get
    End Property

    Public ReadOnly Property X801_VarFisColumn As DataColumn
      Get
        Return Me.dcX801_VarFis
      End Get
    End Property

    Public ReadOnly Property X801_CodComFisColumn As DataColumn
      Get
        Return Me.dcX801_CodComFis
      End Get
    End Property

    Public ReadOnly Property X801_ComFisColumn As DataColumn
      Get
        Return Me.dcX801_ComFis
      End Get
    End Property

    Public ReadOnly Property X801_ProFisColumn As DataColumn
      Get
        Return Me.dcX801_ProFis
      End Get
    End Property

    Public ReadOnly Property X801_CapFisColumn As DataColumn
      Get
        Return Me.dcX801_CapFis
      End Get
    End Property

    Public ReadOnly Property X801_IndFisColumn As DataColumn
      Get
        Return Me.dcX801_IndFis
      End Get
    End Property

    Public ReadOnly Property X801_VarRisIrapColumn As DataColumn
      Get
        Return Me.dcX801_VarRisIrap
      End Get
    End Property

    Public ReadOnly Property X801_CodReg_IrapColumn As DataColumn
      Get
        Return Me.dcX801_CodReg_Irap
      End Get
    End Property

    Public ReadOnly Property X801_StatoPostColumn As DataColumn
      Get
        Return Me.dcX801_StatoPost
      End Get
    End Property

    Public ReadOnly Property X801_StatoColumn As DataColumn
      Get
        Return Me.dcX801_Stato
      End Get
    End Property

    Public ReadOnly Property X801_NaturaColumn As DataColumn
      Get
        Return Me.dcX801_Natura
      End Get
    End Property

    Public ReadOnly Property X801_SituazColumn As DataColumn
      Get
        Return Me.dcX801_Situaz
      End Get
    End Property

    Public ReadOnly Property X801_SituazCMColumn As DataColumn
      Get
        Return Me.dcX801_SituazCM
      End Get
    End Property

    Public ReadOnly Property X801_FisFusColumn As DataColumn
      Get
        Return Me.dcX801_FisFus
      End Get
    End Property

    Public ReadOnly Property X801_EventiEccColumn As DataColumn
      Get
        Return Me.dcX801_EventiEcc
      End Get
    End Property

    Public ReadOnly Property X801_CanoneRAIColumn As DataColumn
      Get
        Return Me.dcX801_CanoneRAI
      End Get
    End Property

    Public ReadOnly Property X801_OnlusColumn As DataColumn
      Get
        Return Me.dcX801_Onlus
      End Get
    End Property

    Public ReadOnly Property X801_CodSetAttColumn As DataColumn
      Get
        Return Me.dcX801_CodSetAtt
      End Get
    End Property

    Public ReadOnly Property X801_EnteAssColumn As DataColumn
      Get
        Return Me.dcX801_EnteAss
      End Get
    End Property

    Public ReadOnly Property X801_DatAppBilColumn As DataColumn
      Get
        Return Me.dcX801_DatAppBil
      End Get
    End Property

    Public ReadOnly Property X801_DatTermineColumn As DataColumn
      Get
        Return Me.dcX801_DatTermine
      End Get
    End Property

    Public ReadOnly Property X801_GrandiContrColumn As DataColumn
      Get
        Return Me.dcX801_GrandiContr
      End Get
    End Property

    ''' <summary>
    ''' Accessors from here to X801_VarResRColumn all carry the R suffix; X801_TelefonoRColumn near
    ''' the end belongs with them by name.
    ''' </summary>
    Public ReadOnly Property X801_CodFisRColumn As DataColumn
      Get
        Return Me.dcX801_CodFisR
      End Get
    End Property

    Public ReadOnly Property X801_CognomeRColumn As DataColumn
      Get
        Return Me.dcX801_CognomeR
      End Get
    End Property

    Public ReadOnly Property X801_NomeRColumn As DataColumn
      Get
        Return Me.dcX801_NomeR
      End Get
    End Property

    Public ReadOnly Property X801_SessoRColumn As DataColumn
      Get
        Return Me.dcX801_SessoR
      End Get
    End Property

    Public ReadOnly Property X801_DatNasRColumn As DataColumn
      Get
        Return Me.dcX801_DatNasR
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasRColumn As DataColumn
      Get
        Return Me.dcX801_CodComNasR
      End Get
    End Property

    Public ReadOnly Property X801_ComNasRColumn As DataColumn
      Get
        Return Me.dcX801_ComNasR
      End Get
    End Property

    Public ReadOnly Property X801_ProNasRColumn As DataColumn
      Get
        Return Me.dcX801_ProNasR
      End Get
    End Property

    Public ReadOnly Property X801_CodCarRColumn As DataColumn
      Get
        Return Me.dcX801_CodCarR
      End Get
    End Property

    Public ReadOnly Property X801_DatCarRColumn As DataColumn
      Get
        Return Me.dcX801_DatCarR
      End Get
    End Property

    Public ReadOnly Property X801_VarResRColumn As DataColumn
      Get
        Return Me.dcX801_VarResR
      End Get
    End Property

    Public ReadOnly Property X801_Filler05Column As DataColumn
      Get
        Return Me.dcX801_Filler05
      End Get
    End Property

    Public ReadOnly Property X801_Filler06Column As DataColumn
      Get
        Return Me.dcX801_Filler06
      End Get
    End Property

    Public ReadOnly Property X801_CodFisSocDic_IRAPColumn As DataColumn
      Get
        Return Me.dcX801_CodFisSocDic_IRAP
      End Get
    End Property

    Public ReadOnly Property X801_RipDatiIrapColumn As DataColumn
      Get
        Return Me.dcX801_RipDatiIrap
      End Get
    End Property

    Public ReadOnly Property X801_DatIniProc_IRAPColumn As DataColumn
      Get
        Return Me.dcX801_DatIniProc_IRAP
      End Get
    End Property

    Public ReadOnly Property X801_DatFinProc_IRAPColumn As DataColumn
      Get
        Return Me.dcX801_DatFinProc_IRAP
      End Get
    End Property

    Public ReadOnly Property X801_NoTerm_IRAPColumn As DataColumn
      Get
        Return Me.dcX801_NoTerm_IRAP
      End Get
    End Property

    Public ReadOnly Property X801_VarStuParColumn As DataColumn
      Get
        Return Me.dcX801_VarStuPar
      End Get
    End Property

    Public ReadOnly Property X801_TipoSocConsColumn As DataColumn
      Get
        Return Me.dcX801_TipoSocCons
      End Get
    End Property

    Public ReadOnly Property X801_TipoSocTraspColumn As DataColumn
      Get
        Return Me.dcX801_TipoSocTrasp
      End Get
    End Property

    Public ReadOnly Property X801_CompTrustColumn As DataColumn
      Get
        Return Me.dcX801_CompTrust
      End Get
    End Property

    ''' <summary>
    ''' From here one fifteen-column shape (VarResI, then CodFisInc through IndResInc) repeats five
    ''' times, each block followed by two Filler columns: no suffix with Filler07 and Filler08, then
    ''' 2 with Filler09 and Filler10, 3 with Filler11 and Filler12, 4 with Filler13 and Filler14,
    ''' and 5 with Filler15 and Filler16.
    ''' </summary>
    Public ReadOnly Property X801_VarResIColumn As DataColumn
      Get
        Return Me.dcX801_VarResI
      End Get
    End Property

    Public ReadOnly Property X801_CodFisIncColumn As DataColumn
      Get
        Return Me.dcX801_CodFisInc
      End Get
    End Property

    Public ReadOnly Property X801_CognomeIncColumn As DataColumn
      Get
        Return Me.dcX801_CognomeInc
      End Get
    End Property

    Public ReadOnly Property X801_NomeIncColumn As DataColumn
      Get
        Return Me.dcX801_NomeInc
      End Get
    End Property

    Public ReadOnly Property X801_SessoIncColumn As DataColumn
      Get
        Return Me.dcX801_SessoInc
      End Get
    End Property

    Public ReadOnly Property X801_DatNasIncColumn As DataColumn
      Get
        Return Me.dcX801_DatNasInc
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasIncColumn As DataColumn
      Get
        Return Me.dcX801_CodComNasInc
      End Get
    End Property

    Public ReadOnly Property X801_ComNasIncColumn As DataColumn
      Get
        Return Me.dcX801_ComNasInc
      End Get
    End Property

    Public ReadOnly Property X801_ProNasIncColumn As DataColumn
      Get
        Return Me.dcX801_ProNasInc
      End Get
    End Property

    Public ReadOnly Property X801_TipoSoggIncColumn As DataColumn
      Get
        Return Me.dcX801_TipoSoggInc
      End Get
    End Property

    Public ReadOnly Property X801_CodComResIncColumn As DataColumn
      Get
        Return Me.dcX801_CodComResInc
      End Get
    End Property

    Public ReadOnly Property X801_ComResIncColumn As DataColumn
      Get
        Return Me.dcX801_ComResInc
      End Get
    End Property

    Public ReadOnly Property X801_ProResIncColumn As DataColumn
      Get
        Return Me.dcX801_ProResInc
      End Get
    End Property

    Public ReadOnly Property X801_CapResIncColumn As DataColumn
      Get
        Return Me.dcX801_CapResInc
      End Get
    End Property

    Public ReadOnly Property X801_IndResIncColumn As DataColumn
      Get
        Return Me.dcX801_IndResInc
      End Get
    End Property

    Public ReadOnly Property X801_Filler07Column As DataColumn
      Get
        Return Me.dcX801_Filler07
      End Get
    End Property

    Public ReadOnly Property X801_Filler08Column As DataColumn
      Get
        Return Me.dcX801_Filler08
      End Get
    End Property

    Public ReadOnly Property X801_VarResI2Column As DataColumn
      Get
        Return Me.dcX801_VarResI2
      End Get
    End Property

    Public ReadOnly Property X801_CodFisInc2Column As DataColumn
      Get
        Return Me.dcX801_CodFisInc2
      End Get
    End Property

    Public ReadOnly Property X801_CognomeInc2Column As DataColumn
      Get
        Return Me.dcX801_CognomeInc2
      End Get
    End Property

    Public ReadOnly Property X801_NomeInc2Column As DataColumn
      Get
        Return Me.dcX801_NomeInc2
      End Get
    End Property

    Public ReadOnly Property X801_SessoInc2Column As DataColumn
      Get
        Return Me.dcX801_SessoInc2
      End Get
    End Property

    Public ReadOnly Property X801_DatNasInc2Column As DataColumn
      Get
        Return Me.dcX801_DatNasInc2
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasInc2Column As DataColumn
      Get
        Return Me.dcX801_CodComNasInc2
      End Get
    End Property

    Public ReadOnly Property X801_ComNasInc2Column As DataColumn
      Get
        Return Me.dcX801_ComNasInc2
      End Get
    End Property

    Public ReadOnly Property X801_ProNasInc2Column As DataColumn
      Get
        Return Me.dcX801_ProNasInc2
      End Get
    End Property

    Public ReadOnly Property X801_TipoSoggInc2Column As DataColumn
      Get
        Return Me.dcX801_TipoSoggInc2
      End Get
    End Property

    Public ReadOnly Property X801_CodComResInc2Column As DataColumn
      Get
        Return Me.dcX801_CodComResInc2
      End Get
    End Property

    Public ReadOnly Property X801_ComResInc2Column As DataColumn
      Get
        Return Me.dcX801_ComResInc2
      End Get
    End Property

    Public ReadOnly Property X801_ProResInc2Column As DataColumn
      Get
        Return Me.dcX801_ProResInc2
      End Get
    End Property

    Public ReadOnly Property X801_CapResInc2Column As DataColumn
      Get
        Return Me.dcX801_CapResInc2
      End Get
    End Property

    Public ReadOnly Property X801_IndResInc2Column As DataColumn
      Get
        Return Me.dcX801_IndResInc2
      End Get
    End Property

    Public ReadOnly Property X801_Filler09Column As DataColumn
      Get
        Return Me.dcX801_Filler09
      End Get
    End Property

    Public ReadOnly Property X801_Filler10Column As DataColumn
      Get
        Return Me.dcX801_Filler10
      End Get
    End Property

    Public ReadOnly Property X801_VarResI3Column As DataColumn
      Get
        Return Me.dcX801_VarResI3
      End Get
    End Property

    Public ReadOnly Property X801_CodFisInc3Column As DataColumn
      Get
        Return Me.dcX801_CodFisInc3
      End Get
    End Property

    Public ReadOnly Property X801_CognomeInc3Column As DataColumn
      Get
        Return Me.dcX801_CognomeInc3
      End Get
    End Property

    Public ReadOnly Property X801_NomeInc3Column As DataColumn
      Get
        Return Me.dcX801_NomeInc3
      End Get
    End Property

    Public ReadOnly Property X801_SessoInc3Column As DataColumn
      Get
        Return Me.dcX801_SessoInc3
      End Get
    End Property

    Public ReadOnly Property X801_DatNasInc3Column As DataColumn
      Get
        Return Me.dcX801_DatNasInc3
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasInc3Column As DataColumn
      Get
        Return Me.dcX801_CodComNasInc3
      End Get
    End Property

    Public ReadOnly Property X801_ComNasInc3Column As DataColumn
      Get
        Return Me.dcX801_ComNasInc3
      End Get
    End Property

    Public ReadOnly Property X801_ProNasInc3Column As DataColumn
      Get
        Return Me.dcX801_ProNasInc3
      End Get
    End Property

    Public ReadOnly Property X801_TipoSoggInc3Column As DataColumn
      Get
        Return Me.dcX801_TipoSoggInc3
      End Get
    End Property

    Public ReadOnly Property X801_CodComResInc3Column As DataColumn
      Get
        Return Me.dcX801_CodComResInc3
      End Get
    End Property

    Public ReadOnly Property X801_ComResInc3Column As DataColumn
      Get
        Return Me.dcX801_ComResInc3
      End Get
    End Property

    Public ReadOnly Property X801_ProResInc3Column As DataColumn
      Get
        Return Me.dcX801_ProResInc3
      End Get
    End Property

    Public ReadOnly Property X801_CapResInc3Column As DataColumn
      Get
        Return Me.dcX801_CapResInc3
      End Get
    End Property

    Public ReadOnly Property X801_IndResInc3Column As DataColumn
      Get
        Return Me.dcX801_IndResInc3
      End Get
    End Property

    Public ReadOnly Property X801_Filler11Column As DataColumn
      Get
        Return Me.dcX801_Filler11
      End Get
    End Property

    Public ReadOnly Property X801_Filler12Column As DataColumn
      Get
        Return Me.dcX801_Filler12
      End Get
    End Property

    Public ReadOnly Property X801_VarResI4Column As DataColumn
      Get
        Return Me.dcX801_VarResI4
      End Get
    End Property

    Public ReadOnly Property X801_CodFisInc4Column As DataColumn
      Get
        Return Me.dcX801_CodFisInc4
      End Get
    End Property

    Public ReadOnly Property X801_CognomeInc4Column As DataColumn
      Get
        Return Me.dcX801_CognomeInc4
      End Get
    End Property

    Public ReadOnly Property X801_NomeInc4Column As DataColumn
      Get
        Return Me.dcX801_NomeInc4
      End Get
    End Property

    Public ReadOnly Property X801_SessoInc4Column As DataColumn
      Get
        Return Me.dcX801_SessoInc4
      End Get
    End Property

    Public ReadOnly Property X801_DatNasInc4Column As DataColumn
      Get
        Return Me.dcX801_DatNasInc4
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasInc4Column As DataColumn
      Get
        Return Me.dcX801_CodComNasInc4
      End Get
    End Property

    Public ReadOnly Property X801_ComNasInc4Column As DataColumn
      Get
        Return Me.dcX801_ComNasInc4
      End Get
    End Property

    Public ReadOnly Property X801_ProNasInc4Column As DataColumn
      Get
        Return Me.dcX801_ProNasInc4
      End Get
    End Property

    Public ReadOnly Property X801_TipoSoggInc4Column As DataColumn
      Get
        Return Me.dcX801_TipoSoggInc4
      End Get
    End Property

    Public ReadOnly Property X801_CodComResInc4Column As DataColumn
      Get
        Return Me.dcX801_CodComResInc4
      End Get
    End Property

    Public ReadOnly Property X801_ComResInc4Column As DataColumn
      Get
        Return Me.dcX801_ComResInc4
      End Get
    End Property

    Public ReadOnly Property X801_ProResInc4Column As DataColumn
      Get
        Return Me.dcX801_ProResInc4
      End Get
    End Property

    Public ReadOnly Property X801_CapResInc4Column As DataColumn
      Get
        Return Me.dcX801_CapResInc4
      End Get
    End Property

    Public ReadOnly Property X801_IndResInc4Column As DataColumn
      Get
        Return Me.dcX801_IndResInc4
      End Get
    End Property

    Public ReadOnly Property X801_Filler13Column As DataColumn
      Get
        Return Me.dcX801_Filler13
      End Get
    End Property

    Public ReadOnly Property X801_Filler14Column As DataColumn
      Get
        Return Me.dcX801_Filler14
      End Get
    End Property

    Public ReadOnly Property X801_VarResI5Column As DataColumn
      Get
        Return Me.dcX801_VarResI5
      End Get
    End Property

    Public ReadOnly Property X801_CodFisInc5Column As DataColumn
      Get
        Return Me.dcX801_CodFisInc5
      End Get
    End Property

    Public ReadOnly Property X801_CognomeInc5Column As DataColumn
      Get
        Return Me.dcX801_CognomeInc5
      End Get
    End Property

    Public ReadOnly Property X801_NomeInc5Column As DataColumn
      Get
        Return Me.dcX801_NomeInc5
      End Get
    End Property

    Public ReadOnly Property X801_SessoInc5Column As DataColumn
      Get
        Return Me.dcX801_SessoInc5
      End Get
    End Property

    Public ReadOnly Property X801_DatNasInc5Column As DataColumn
      Get
        Return Me.dcX801_DatNasInc5
      End Get
    End Property

    Public ReadOnly Property X801_CodComNasInc5Column As DataColumn
      Get
        Return Me.dcX801_CodComNasInc5
      End Get
    End Property

    Public ReadOnly Property X801_ComNasInc5Column As DataColumn
      Get
        Return Me.dcX801_ComNasInc5
      End Get
    End Property

    Public ReadOnly Property X801_ProNasInc5Column As DataColumn
      Get
        Return Me.dcX801_ProNasInc5
      End Get
    End Property

    Public ReadOnly Property X801_TipoSoggInc5Column As DataColumn
      Get
        Return Me.dcX801_TipoSoggInc5
      End Get
    End Property

    Public ReadOnly Property X801_CodComResInc5Column As DataColumn
      Get
        Return Me.dcX801_CodComResInc5
      End Get
    End Property

    Public ReadOnly Property X801_ComResInc5Column As DataColumn
      Get
        Return Me.dcX801_ComResInc5
      End Get
    End Property

    Public ReadOnly Property X801_ProResInc5Column As DataColumn
      Get
        Return Me.dcX801_ProResInc5
      End Get
    End Property

    Public ReadOnly Property X801_CapResInc5Column As DataColumn
      Get
        Return Me.dcX801_CapResInc5
      End Get
    End Property

    Public ReadOnly Property X801_IndResInc5Column As DataColumn
      Get
        Return Me.dcX801_IndResInc5
      End Get
    End Property

    Public ReadOnly Property X801_Filler15Column As DataColumn
      Get
        Return Me.dcX801_Filler15
      End Get
    End Property

    Public ReadOnly Property X801_Filler16Column As DataColumn
      Get
        Return Me.dcX801_Filler16
      End Get
    End Property

    Public ReadOnly Property X801_IntErroriContColumn As DataColumn
      Get
        Return Me.dcX801_IntErroriCont
      End Get
    End Property

    Public ReadOnly Property X801_IntErroriContIRAPColumn As DataColumn
      Get
        Return Me.dcX801_IntErroriContIRAP
      End Get
    End Property

    Public ReadOnly Property X801_IntErroriContCNMColumn As DataColumn
      Get
        Return Me.dcX801_IntErroriContCNM
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoSColumn As DataColumn
      Get
        Return Me.dcX801_TelefonoS
      End Get
    End Property

    Public ReadOnly Property X801_FaxColumn As DataColumn
      Get
        Return Me.dcX801_Fax
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoRColumn As DataColumn
      Get
        Return Me.dcX801_TelefonoR
      End Get
    End Property

    ''' <summary>
    ''' TelefonoInc through TelefonoInc5 line up one per suffix with the five repeated blocks above,
    ''' but sit here after them rather than inside each block.
    ''' </summary>
    Public ReadOnly Property X801_TelefonoIncColumn As DataColumn
      Get
        Return Me.dcX801_TelefonoInc
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoInc2Column As DataColumn
      Get
        Return Me.dcX801_TelefonoInc2
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoInc3Column As DataColumn
      Get
        Return Me.dcX801_TelefonoInc3
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoInc4Column As DataColumn
      Get
        Return Me.dcX801_TelefonoInc4
      End Get
    End Property

    Public ReadOnly Property X801_TelefonoInc5Column As DataColumn
      Get
        Return Me.dcX801_TelefonoInc5
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in the collection regardless of RowState, so rows marked Deleted but not
    ''' yet accepted are still included.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes straight into Rows, so order is the collection's order and an index outside 0 to
    ''' Count - 1 throws from the collection. The cast holds because NewRowFromBuilder creates
    ''' X801AnagraRow objects. A row in Deleted state is returned as is, and reading its typed
    ''' properties then throws, since the getters catch only InvalidCastException.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As X801AnagraRow
      Get
        Return CType(Me.Rows(index), X801AnagraRow)
      End Get
    End Property

    ''' <summary>
    ''' Clone copies the schema only, not the rows. The base Clone creates an instance of this same
    ''' class, which is why the cast holds, and InitVars is then run on that copy before it is
    ''' returned.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim tbl As X801AnagraDataTable = CType(MyBase.Clone, X801AnagraDataTable)
      tbl.InitVars()
      Return tbl
    End Function

    ''' <summary>
    ''' NewRow routes through NewRowFromBuilder below, so the result is an X801AnagraRow. The row
    ''' has this table's schema but is Detached: it is not in Rows and Count does not change until
    ''' AddX801AnagraRow is called.
    ''' </summary>
    Public Function NewX801AnagraRow() As X801AnagraRow
      Return CType(Me.NewRow, X801AnagraRow)
    End Function

    ''' <summary>
    ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so a
    ''' later data-adapter update sees no deletion for it. row.Delete is the call that keeps the
    ''' deletion in change tracking.
    ''' </summary>
    Public Sub RemoveX801AnagraRow(ByVal row As X801AnagraRow)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Rows.Add attaches a detached row built by NewX801AnagraRow and sets its RowState to Added
    ''' until AcceptChanges. It throws if the row already belongs to this table or was created by
    ''' another table.
    ''' </summary>
    Public Overloads Sub AddX801AnagraRow(ByVal row As X801AnagraRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Returns the plain Rows enumerator, so items come back typed as Object; a For Each over this
    ''' table must cast each one to X801AnagraRow, which succeeds for rows created by this table.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this hook whenever it creates a row, including through NewRow and when
    ''' loading or merging data, which is what makes the rows of this table X801AnagraRow objects.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New X801AnagraRow(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type it builds; it uses this when allocating row arrays, such as
    ''' the result of Select, so those arrays can be cast to X801AnagraRow arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(X801AnagraRow)
    End Function

    ''' <summary>
    ''' The ExtTipoCampoOrg, ExtLenCampoOrg, ExtLenDec and ExtTipoValidita readers all run CInt over
    ''' an extended property of the column passed in, which need not belong to this table. A missing
    ''' key yields Nothing, which CInt turns into 0; a stored value that is not numeric throws
    ''' InvalidCastException; passing Nothing for the column throws NullReferenceException.
    ''' </summary>
    Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
      End Get
    End Property

    Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
      Get
        ' A missing entry reads as 0. The setters do not use this value, since each row property
        ' has bridator own fixed truncation length.
        Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
      End Get
    End Property

    ''' <summary>
    ''' Same lookup as the other Ext readers; 0 comes back both for a stored 0 and for a missing
    ''' key, so callers cannot tell the two apart.
    ''' </summary>
    Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtLenDec"))
      End Get
    End Property

    Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
      End Get
    End Property

    ''' <summary>
    ''' A fixed number, not computed from the columns or from ExtLenCampoOrg, so adding, removing or
    ''' resizing a column leaves it unchanged.
    ''' </summary>
    Public ReadOnly Property RetLenTab() As Integer
      Get
        Return 1749
      End Get
    End Property

    ''' <summary>
    ''' CStr of a missing key gives Nothing rather than an empty string, so callers that call string
    ''' methods on the result need a null check.
    ''' </summary>
    Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
      Get
        Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
      End Get
    End Property
  End Class


  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <DebuggerStepThrough()>
  Partial Public Class X801AnagraRow
    Inherits DataRow


    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The table comes from the builder and is cached once. Every typed property below reaches
      ' bridator column through this field. The constructor is Friend, so rows of this type come from
      ' NewRowFromBuilder on this table.
      Me.dtX801Anagra = CType(Me.Table, X801AnagraDataTable)
    End Sub

    ''' <summary>
    ''' The string properties share one read rule: CType of a DBNull throws InvalidCastException,
    ''' which the getter catches and turns into an empty string, so a null column and a stored empty
    ''' string both read as "". The setter goes the other way: an empty value, or Nothing, since VB
    ''' compares Nothing equal to "", writes DBNull. Other exceptions, such as reading a row in
    ''' Deleted state, are not caught.
    ''' </summary>
    Public Property X801_DB7602023TCO() As String
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_DB7602023TCOColumn), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX801Anagra.X801_DB7602023TCOColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_DB7602023TCOColumn) = Left(Value, 0)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Left(Value, 1) keeps only the first character, so setting "AB" stores "A" with no error, and
    ''' reading back returns the cut value rather than what was assigned.
    ''' </summary>
    Public Property X801_FLAG() As String
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_FLAGColumn), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX801Anagra.X801_FLAGColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_FLAGColumn) = Left(Value, 1)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Keeps at most two characters: "123" is stored as "12", while "7" is stored as "7", because
    ''' Left does not pad short input.
    ''' </summary>
    Public Property X801_Chiave() As String
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_ChiaveColumn), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX801Anagra.X801_ChiaveColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_ChiaveColumn) = Left(Value, 2)
        End If
      End Set
    End Property

    Public Property X801_CodFis() As String
      Get
        ' The cut happens only on write through this property, so a longer value placed in the
        ' column by other means, such as direct column assignment or a fill from the database,
        ' reads back untruncated.
        Try
          Return CType(Me(Me.dtX801Anagra.X801_CodFisColumn), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX801Anagra.X801_CodFisColumn) = System.Convert.DBNull
        Else
          ' Longer text is cut without any error. A 16-character value keeps only bridator first 11
          ' characters, and a 5-character value is stored whole.
          Me(Me.dtX801Anagra.X801_CodFisColumn) = Left(Value, 11)
        End If
      End Set
    End Property

    ''' <summary>
    ''' One character is kept, as with X801_FLAG; a single space is not equal to "", so it is stored
    ''' rather than turned into DBNull.
    ''' </summary>
    Public Property X801_SubIns() As String
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_SubInsColumn), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX801Anagra.X801_SubInsColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_SubInsColumn) = Left(Value, 1)
        End If
      End Set
    End Property

    ''' <summary>
    ''' New Date(0) is DateTime.MinValue and serves as the null marker here: a DBNull column reads
    ''' as that value, and assigning it writes DBNull back. A real date equal to MinValue therefore
    ''' cannot be stored through this property.
    ''' </summary>
    Public Property X801_IniPer() As Date
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_IniPerColumn), Date)
        Catch e As InvalidCastException
          Return New Date(0)
        End Try
      End Get
      Set(ByVal Value As Date)
        ' Date equality compares ticks only and ignores Kind, so MinValue of any Kind writes
        ' DBNull, while a value one tick later is stored as a real date.
        If (Value = New Date(0)) Then
          Me(Me.dtX801Anagra.X801_IniPerColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_IniPerColumn) = Value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same null-marker handling as X801_IniPer; nothing here compares this date with X801_IniPer,
    ''' so an end before the start is stored as given.
    ''' </summary>
    Public Property X801_FinPer() As Date
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_FinPerColumn), Date)
        Catch e As InvalidCastException
          Return New Date(0)
        End Try
      End Get
      Set(ByVal Value As Date)
        If (Value = New Date(0)) Then
          Me(Me.dtX801Anagra.X801_FinPerColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_FinPerColumn) = Value
        End If
      End Set
    End Property

    ''' <summary>
    ''' False doubles as null: assigning False writes DBNull, and reading DBNull returns False. A
    ''' stored False and a null column read the same through this property; IsNull on the column
    ''' tells them apart.
    ''' </summary>
    Public Property X801_Simulazione() As Boolean
      Get
        Try
          Return CType(Me(Me.dtX801Anagra.X801_SimulazioneColumn), Boolean)
        Catch e As InvalidCastException
          Return False
        End Try
      End Get
      Set(ByVal Value As Boolean)
        ' Because this setter writes DBNull instead of False, after setting False the column's
        ' IsNull is True, and a Select expression that tests the column for false will not match
        ' rows set this way.
        If (Value = False) Then
          Me(Me.dtX801Anagra.X801_SimulazioneColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX801Anagra.X801_SimulazioneColumn) = Value
        End If
      End Set
    End Property

  End Class

#End Region

End Class
