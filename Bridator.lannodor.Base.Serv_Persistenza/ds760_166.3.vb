' Defines a typed dataset whose nested table class exposes one DataColumn property per field, and
' whose nested row class reads and writes those columns through the framework base-class helpers.
' The table creates its rows in NewRowFromBuilder, so every row it holds is a _760_166Row. Each
' row caches its owning table in its constructor so that its accessors can reach the column
' objects. Cloning runs InitVars again on the copy so the copy's column fields point at the copy's
' own columns. Rows are found either by position through Item or by primary key through FindByKey.
Partial Public Class ds760_166
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Fields "
#Region " DataTable "
  Partial Public Class _760_166DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region " Columns "
    ''' <summary>
    ''' Each Column property returns the DataColumn object held in its dc field for this table
    ''' instance, not a column name, so callers can index a row with it directly. The row accessors
    ''' further down use these properties both to look up the value and to get the column name.
    ''' </summary>
    Public ReadOnly Property FLAGColumn As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    Public ReadOnly Property DatVarColumn As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    Public ReadOnly Property OraVarColumn As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    ''' <summary>
    ''' FindByKey names its parameter Codice, but Rows.Find compares the value against whatever
    ''' column the table's PrimaryKey holds, so this property takes no part in that lookup.
    ''' </summary>
    Public ReadOnly Property CodiceColumn As DataColumn
      Get
        Return Me.dcCodice
      End Get
    End Property

    Public ReadOnly Property DescrizioneColumn As DataColumn
      Get
        Return Me.dcDescrizione
      End Get
    End Property

    ''' <summary>
    ''' S_Base and E_Base head the two column families that follow. S_ and E_ share many suffixes,
    ''' such as RA, RB, RF, TR and RS, and both end with IS, IR, RN and Studi. Each family also has
    ''' suffixes the other lacks, such as S_IC or E_IE, so they cannot be paired by position.
    ''' </summary>
    Public ReadOnly Property S_BaseColumn As DataColumn
      Get
        Return Me.dcS_Base
      End Get
    End Property

    Public ReadOnly Property E_BaseColumn As DataColumn
      Get
        Return Me.dcE_Base
      End Get
    End Property

    ''' <summary>
    ''' Several Imp columns come in IAcc and IIAcc pairs on the same stem: Ires, Irap, MaggIres,
    ''' Etica and RedEst here, and AddIres, IVAFE and IVIE further down.
    ''' </summary>
    Public ReadOnly Property ImpQuadroCompilatoColumn As DataColumn
      Get
        Return Me.dcImpQuadroCompilato
      End Get
    End Property

    Public ReadOnly Property ImpStudiColumn As DataColumn
      Get
        Return Me.dcImpStudi
      End Get
    End Property

    ''' <summary>
    ''' Filler01, Filler02 and Filler03 are ordinary columns as far as this class goes. Their
    ''' accessors follow the same pattern as every other column, and nothing here treats them
    ''' differently.
    ''' </summary>
    Public ReadOnly Property Filler01Column As DataColumn
      Get
        Return Me.dcFiller01
      End Get
    End Property

    Public ReadOnly Property ImpIresIAccColumn As DataColumn
      Get
        Return Me.dcImpIresIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIresIIAccColumn As DataColumn
      Get
        Return Me.dcImpIresIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIrapIAccColumn As DataColumn
      Get
        Return Me.dcImpIrapIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIrapIIAccColumn As DataColumn
      Get
        Return Me.dcImpIrapIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpMaggIresIAccColumn As DataColumn
      Get
        Return Me.dcImpMaggIresIAcc
      End Get
    End Property

    Public ReadOnly Property ImpMaggIresIIAccColumn As DataColumn
      Get
        Return Me.dcImpMaggIresIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpEticaIAccColumn As DataColumn
      Get
        Return Me.dcImpEticaIAcc
      End Get
    End Property

    Public ReadOnly Property ImpEticaIIAccColumn As DataColumn
      Get
        Return Me.dcImpEticaIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpRedEstIAccColumn As DataColumn
      Get
        Return Me.dcImpRedEstIAcc
      End Get
    End Property

    Public ReadOnly Property ImpRedEstIIAccColumn As DataColumn
      Get
        Return Me.dcImpRedEstIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpQuadroCompCNMColumn As DataColumn
      Get
        Return Me.dcImpQuadroCompCNM
      End Get
    End Property

    Public ReadOnly Property ImpConsolidatoColumn As DataColumn
      Get
        Return Me.dcImpConsolidato
      End Get
    End Property

    Public ReadOnly Property ImpTrustColumn As DataColumn
      Get
        Return Me.dcImpTrust
      End Get
    End Property

    Public ReadOnly Property ImpTrasparenzaColumn As DataColumn
      Get
        Return Me.dcImpTrasparenza
      End Get
    End Property

    Public ReadOnly Property Filler02Column As DataColumn
      Get
        Return Me.dcFiller02
      End Get
    End Property

    Public ReadOnly Property Filler03Column As DataColumn
      Get
        Return Me.dcFiller03
      End Get
    End Property

    Public ReadOnly Property ImpInvioDichReddColumn As DataColumn
      Get
        Return Me.dcImpInvioDichRedd
      End Get
    End Property

    Public ReadOnly Property ImpInvioDichIrapColumn As DataColumn
      Get
        Return Me.dcImpInvioDichIrap
      End Get
    End Property

    ''' <summary>
    ''' N1 through N6 each repeat the same five suffixes, Da, A, Minimo, Massimo and Perc, in that
    ''' order. A second set with the same shape and an _E_ infix starts at N1_E_Da, so adding a band
    ''' means adding all five columns to keep the groups aligned.
    ''' </summary>
    Public ReadOnly Property N1_DaColumn As DataColumn
      Get
        Return Me.dcN1_Da
      End Get
    End Property

    Public ReadOnly Property N1_AColumn As DataColumn
      Get
        Return Me.dcN1_A
      End Get
    End Property

    Public ReadOnly Property N1_MinimoColumn As DataColumn
      Get
        Return Me.dcN1_Minimo
      End Get
    End Property

    Public ReadOnly Property N1_MassimoColumn As DataColumn
      Get
        Return Me.dcN1_Massimo
      End Get
    End Property

    Public ReadOnly Property N1_PercColumn As DataColumn
      Get
        Return Me.dcN1_Perc
      End Get
    End Property

    Public ReadOnly Property N2_DaColumn As DataColumn
      Get
        Return Me.dcN2_Da
      End Get
    End Property

    Public ReadOnly Property N2_AColumn As DataColumn
      Get
        Return Me.dcN2_A
      End Get
    End Property

    Public ReadOnly Property N2_MinimoColumn As DataColumn
      Get
        Return Me.dcN2_Minimo
      End Get
    End Property

    Public ReadOnly Property N2_MassimoColumn As DataColumn
      Get
        Return Me.dcN2_Massimo
      End Get
    End Property

    Public ReadOnly Property N2_PercColumn As DataColumn
      Get
        Return Me.dcN2_Perc
      End Get
    End Property

    Public ReadOnly Property N3_DaColumn As DataColumn
      Get
        Return Me.dcN3_Da
      End Get
    End Property

    Public ReadOnly Property N3_AColumn As DataColumn
      Get
        Return Me.dcN3_A
      End Get
    End Property

    Public ReadOnly Property N3_MinimoColumn As DataColumn
      Get
        Return Me.dcN3_Minimo
      End Get
    End Property

    Public ReadOnly Property N3_MassimoColumn As DataColumn
      Get
        Return Me.dcN3_Massimo
      End Get
    End Property

    Public ReadOnly Property N3_PercColumn As DataColumn
      Get
        Return Me.dcN3_Perc
      End Get
    End Property

    Public ReadOnly Property N4_DaColumn As DataColumn
      Get
        Return Me.dcN4_Da
      End Get
    End Property

    Public ReadOnly Property N4_AColumn As DataColumn
      Get
        Return Me.dcN4_A
      End Get
    End Property

    Public ReadOnly Property N4_MinimoColumn As DataColumn
      Get
        Return Me.dcN4_Minimo
      End Get
    End Property

    Public ReadOnly Property N4_MassimoColumn As DataColumn
      Get
        Return Me.dcN4_Massimo
      End Get
    End Property

    Public ReadOnly Property N4_PercColumn As DataColumn
      Get
        Return Me.dcN4_Perc
      End Get
    End Property

    Public ReadOnly Property N5_DaColumn As DataColumn
      Get
        Return Me.dcN5_Da
      End Get
    End Property

    Public ReadOnly Property N5_AColumn As DataColumn
      Get
        Return Me.dcN5_A
      End Get
    End Property

    Public ReadOnly Property N5_MinimoColumn As DataColumn
      Get
        Return Me.dcN5_Minimo
      End Get
    End Property

    Public ReadOnly Property N5_MassimoColumn As DataColumn
      Get
        Return Me.dcN5_Massimo
      End Get
    End Property

    Public ReadOnly Property N5_PercColumn As DataColumn
      Get
        Return Me.dcN5_Perc
      End Get
    End Property

    Public ReadOnly Property N6_DaColumn As DataColumn
      Get
        Return Me.dcN6_Da
      End Get
    End Property

    Public ReadOnly Property N6_AColumn As DataColumn
      Get
        Return Me.dcN6_A
      End Get
    End Property

    Public ReadOnly Property N6_MinimoColumn As DataColumn
      Get
        Return Me.dcN6_Minimo
      End Get
    End Property

    Public ReadOnly Property N6_MassimoColumn As DataColumn
      Get
        Return Me.dcN6_Massimo
      End Get
    End Property

    Public ReadOnly Property N6_PercColumn As DataColumn
      Get
        Return Me.dcN6_Perc
      End Get
    End Property

    ''' <summary>
    ''' From S_IC to S_Studi there are 48 S_ suffix columns after S_Base, and their order here is
    ''' the order the dc fields are exposed in.
    ''' </summary>
    Public ReadOnly Property S_ICColumn As DataColumn
      Get
        Return Me.dcS_IC
      End Get
    End Property

    Public ReadOnly Property S_RFColumn As DataColumn
      Get
        Return Me.dcS_RF
      End Get
    End Property

    Public ReadOnly Property S_TRColumn As DataColumn
      Get
        Return Me.dcS_TR
      End Get
    End Property

    Public ReadOnly Property S_OPColumn As DataColumn
      Get
        Return Me.dcS_OP
      End Get
    End Property

    Public ReadOnly Property S_RJColumn As DataColumn
      Get
        Return Me.dcS_RJ
      End Get
    End Property

    Public ReadOnly Property S_TNColumn As DataColumn
      Get
        Return Me.dcS_TN
      End Get
    End Property

    Public ReadOnly Property S_GNColumn As DataColumn
      Get
        Return Me.dcS_GN
      End Get
    End Property

    Public ReadOnly Property S_GCColumn As DataColumn
      Get
        Return Me.dcS_GC
      End Get
    End Property

    Public ReadOnly Property S_PNColumn As DataColumn
      Get
        Return Me.dcS_PN
      End Get
    End Property

    Public ReadOnly Property S_CEColumn As DataColumn
      Get
        Return Me.dcS_CE
      End Get
    End Property

    Public ReadOnly Property S_RIColumn As DataColumn
      Get
        Return Me.dcS_RI
      End Get
    End Property

    Public ReadOnly Property S_RMColumn As DataColumn
      Get
        Return Me.dcS_RM
      End Get
    End Property

    Public ReadOnly Property S_RQColumn As DataColumn
      Get
        Return Me.dcS_RQ
      End Get
    End Property

    Public ReadOnly Property S_RUColumn As DataColumn
      Get
        Return Me.dcS_RU
      End Get
    End Property

    Public ReadOnly Property S_RVColumn As DataColumn
      Get
        Return Me.dcS_RV
      End Get
    End Property

    Public ReadOnly Property S_RKColumn As DataColumn
      Get
        Return Me.dcS_RK
      End Get
    End Property

    Public ReadOnly Property S_ROColumn As DataColumn
      Get
        Return Me.dcS_RO
      End Get
    End Property

    Public ReadOnly Property S_RSColumn As DataColumn
      Get
        Return Me.dcS_RS
      End Get
    End Property

    Public ReadOnly Property S_RZColumn As DataColumn
      Get
        Return Me.dcS_RZ
      End Get
    End Property

    Public ReadOnly Property S_FCColumn As DataColumn
      Get
        Return Me.dcS_FC
      End Get
    End Property

    Public ReadOnly Property S_RXColumn As DataColumn
      Get
        Return Me.dcS_RX
      End Get
    End Property

    Public ReadOnly Property S_ACColumn As DataColumn
      Get
        Return Me.dcS_AC
      End Get
    End Property

    Public ReadOnly Property S_NFColumn As DataColumn
      Get
        Return Me.dcS_NF
      End Get
    End Property

    Public ReadOnly Property S_NRColumn As DataColumn
      Get
        Return Me.dcS_NR
      End Get
    End Property

    Public ReadOnly Property S_NXColumn As DataColumn
      Get
        Return Me.dcS_NX
      End Get
    End Property

    Public ReadOnly Property S_NIColumn As DataColumn
      Get
        Return Me.dcS_NI
      End Get
    End Property

    Public ReadOnly Property S_MFColumn As DataColumn
      Get
        Return Me.dcS_MF
      End Get
    End Property

    Public ReadOnly Property S_MRColumn As DataColumn
      Get
        Return Me.dcS_MR
      End Get
    End Property

    Public ReadOnly Property S_MXColumn As DataColumn
      Get
        Return Me.dcS_MX
      End Get
    End Property

    Public ReadOnly Property S_CNColumn As DataColumn
      Get
        Return Me.dcS_CN
      End Get
    End Property

    Public ReadOnly Property S_CSColumn As DataColumn
      Get
        Return Me.dcS_CS
      End Get
    End Property

    Public ReadOnly Property S_RAColumn As DataColumn
      Get
        Return Me.dcS_RA
      End Get
    End Property

    Public ReadOnly Property S_RBColumn As DataColumn
      Get
        Return Me.dcS_RB
      End Get
    End Property

    Public ReadOnly Property S_RHColumn As DataColumn
      Get
        Return Me.dcS_RH
      End Get
    End Property

    Public ReadOnly Property S_RTColumn As DataColumn
      Get
        Return Me.dcS_RT
      End Get
    End Property

    Public ReadOnly Property S_RLColumn As DataColumn
      Get
        Return Me.dcS_RL
      End Get
    End Property

    Public ReadOnly Property S_NEColumn As DataColumn
      Get
        Return Me.dcS_NE
      End Get
    End Property

    Public ReadOnly Property S_MEColumn As DataColumn
      Get
        Return Me.dcS_ME
      End Get
    End Property

    Public ReadOnly Property S_CCColumn As DataColumn
      Get
        Return Me.dcS_CC
      End Get
    End Property

    Public ReadOnly Property S_CKColumn As DataColumn
      Get
        Return Me.dcS_CK
      End Get
    End Property

    Public ReadOnly Property S_NCColumn As DataColumn
      Get
        Return Me.dcS_NC
      End Get
    End Property

    Public ReadOnly Property S_MCColumn As DataColumn
      Get
        Return Me.dcS_MC
      End Get
    End Property

    Public ReadOnly Property S_DIColumn As DataColumn
      Get
        Return Me.dcS_DI
      End Get
    End Property

    Public ReadOnly Property S_VOColumn As DataColumn
      Get
        Return Me.dcS_VO
      End Get
    End Property

    Public ReadOnly Property S_ISColumn As DataColumn
      Get
        Return Me.dcS_IS
      End Get
    End Property

    Public ReadOnly Property S_IRColumn As DataColumn
      Get
        Return Me.dcS_IR
      End Get
    End Property

    Public ReadOnly Property S_RNColumn As DataColumn
      Get
        Return Me.dcS_RN
      End Get
    End Property

    Public ReadOnly Property S_StudiColumn As DataColumn
      Get
        Return Me.dcS_Studi
      End Get
    End Property

    ''' <summary>
    ''' The E_ family has 34 suffix columns after E_Base, from E_IE to E_Studi. E_RC, E_RD, E_RE,
    ''' E_RG, E_RW, E_IE and E_IK have no S_ counterpart, so code that copies values between the
    ''' families has to match by suffix, not by position.
    ''' </summary>
    Public ReadOnly Property E_IEColumn As DataColumn
      Get
        Return Me.dcE_IE
      End Get
    End Property

    Public ReadOnly Property E_IKColumn As DataColumn
      Get
        Return Me.dcE_IK
      End Get
    End Property

    Public ReadOnly Property E_RAColumn As DataColumn
      Get
        Return Me.dcE_RA
      End Get
    End Property

    Public ReadOnly Property E_RBColumn As DataColumn
      Get
        Return Me.dcE_RB
      End Get
    End Property

    Public ReadOnly Property E_CEColumn As DataColumn
      Get
        Return Me.dcE_CE
      End Get
    End Property

    Public ReadOnly Property E_TRColumn As DataColumn
      Get
        Return Me.dcE_TR
      End Get
    End Property

    Public ReadOnly Property E_RCColumn As DataColumn
      Get
        Return Me.dcE_RC
      End Get
    End Property

    Public ReadOnly Property E_RDColumn As DataColumn
      Get
        Return Me.dcE_RD
      End Get
    End Property

    Public ReadOnly Property E_REColumn As DataColumn
      Get
        Return Me.dcE_RE
      End Get
    End Property

    Public ReadOnly Property E_RFColumn As DataColumn
      Get
        Return Me.dcE_RF
      End Get
    End Property

    Public ReadOnly Property E_RGColumn As DataColumn
      Get
        Return Me.dcE_RG
      End Get
    End Property

    Public ReadOnly Property E_RSColumn As DataColumn
      Get
        Return Me.dcE_RS
      End Get
    End Property

    Public ReadOnly Property E_RHColumn As DataColumn
      Get
        Return Me.dcE_RH
      End Get
    End Property

    Public ReadOnly Property E_RIColumn As DataColumn
      Get
        Return Me.dcE_RI
      End Get
    End Property

    Public ReadOnly Property E_RKColumn As DataColumn
      Get
        Return Me.dcE_RK
      End Get
    End Property

    Public ReadOnly Property E_RLColumn As DataColumn
      Get
        Return Me.dcE_RL
      End Get
    End Property

    Public ReadOnly Property E_RMColumn As DataColumn
      Get
        Return Me.dcE_RM
      End Get
    End Property

    Public ReadOnly Property E_ROColumn As DataColumn
      Get
        Return Me.dcE_RO
      End Get
    End Property

    Public ReadOnly Property E_RQColumn As DataColumn
      Get
        Return Me.dcE_RQ
      End Get
    End Property

    Public ReadOnly Property E_RTColumn As DataColumn
      Get
        Return Me.dcE_RT
      End Get
    End Property

    Public ReadOnly Property E_RUColumn As DataColumn
      Get
        Return Me.dcE_RU
      End Get
    End Property

    Public ReadOnly Property E_RXColumn As DataColumn
      Get
        Return Me.dcE_RX
      End Get
    End Property

    Public ReadOnly Property E_RWColumn As DataColumn
      Get
        Return Me.dcE_RW
      End Get
    End Property

    Public ReadOnly Property E_RZColumn As DataColumn
      Get
        Return Me.dcE_RZ
      End Get
    End Property

    Public ReadOnly Property E_FCColumn As DataColumn
      Get
        Return Me.dcE_FC
      End Get
    End Property

    Public ReadOnly Property E_ACColumn As DataColumn
      Get
        Return Me.dcE_AC
      End Get
    End Property

    Public ReadOnly Property E_PNColumn As DataColumn
      Get
        Return Me.dcE_PN
      End Get
    End Property

    Public ReadOnly Property E_DIColumn As DataColumn
      Get
        Return Me.dcE_DI
      End Get
    End Property

    Public ReadOnly Property E_VOColumn As DataColumn
      Get
        Return Me.dcE_VO
      End Get
    End Property

    Public ReadOnly Property E_OPColumn As DataColumn
      Get
        Return Me.dcE_OP
      End Get
    End Property

    Public ReadOnly Property E_ISColumn As DataColumn
      Get
        Return Me.dcE_IS
      End Get
    End Property

    Public ReadOnly Property E_IRColumn As DataColumn
      Get
        Return Me.dcE_IR
      End Get
    End Property

    Public ReadOnly Property E_RNColumn As DataColumn
      Get
        Return Me.dcE_RN
      End Get
    End Property

    Public ReadOnly Property E_StudiColumn As DataColumn
      Get
        Return Me.dcE_Studi
      End Get
    End Property

    ''' <summary>
    ''' RA, RB, RH, RL, RM, RO, RW and Soci each have a Fra_ counterpart, in the same order,
    ''' starting at Fra_RA. MaxComp sits inside this run but has no Fra_ column.
    ''' </summary>
    Public ReadOnly Property RAColumn As DataColumn
      Get
        Return Me.dcRA
      End Get
    End Property

    Public ReadOnly Property RBColumn As DataColumn
      Get
        Return Me.dcRB
      End Get
    End Property

    Public ReadOnly Property MaxCompColumn As DataColumn
      Get
        Return Me.dcMaxComp
      End Get
    End Property

    Public ReadOnly Property RHColumn As DataColumn
      Get
        Return Me.dcRH
      End Get
    End Property

    Public ReadOnly Property RLColumn As DataColumn
      Get
        Return Me.dcRL
      End Get
    End Property

    Public ReadOnly Property RMColumn As DataColumn
      Get
        Return Me.dcRM
      End Get
    End Property

    Public ReadOnly Property ROColumn As DataColumn
      Get
        Return Me.dcRO
      End Get
    End Property

    Public ReadOnly Property RWColumn As DataColumn
      Get
        Return Me.dcRW
      End Get
    End Property

    Public ReadOnly Property SociColumn As DataColumn
      Get
        Return Me.dcSoci
      End Get
    End Property

    ''' <summary>
    ''' The Fra_ columns mirror the unprefixed run above one for one. A column added there without
    ''' its Fra_ twin breaks that parallel.
    ''' </summary>
    Public ReadOnly Property Fra_RAColumn As DataColumn
      Get
        Return Me.dcFra_RA
      End Get
    End Property

    Public ReadOnly Property Fra_RBColumn As DataColumn
      Get
        Return Me.dcFra_RB
      End Get
    End Property

    Public ReadOnly Property Fra_RHColumn As DataColumn
      Get
        Return Me.dcFra_RH
      End Get
    End Property

    Public ReadOnly Property Fra_RLColumn As DataColumn
      Get
        Return Me.dcFra_RL
      End Get
    End Property

    Public ReadOnly Property Fra_RMColumn As DataColumn
      Get
        Return Me.dcFra_RM
      End Get
    End Property

    Public ReadOnly Property Fra_ROColumn As DataColumn
      Get
        Return Me.dcFra_RO
      End Get
    End Property

    Public ReadOnly Property Fra_RWColumn As DataColumn
      Get
        Return Me.dcFra_RW
      End Get
    End Property

    Public ReadOnly Property Fra_SociColumn As DataColumn
      Get
        Return Me.dcFra_Soci
      End Get
    End Property

    ''' <summary>
    ''' The _E_ bands repeat the N1 to N6 layout exactly: six groups of Da, A, Minimo, Massimo and
    ''' Perc.
    ''' </summary>
    Public ReadOnly Property N1_E_DaColumn As DataColumn
      Get
        Return Me.dcN1_E_Da
      End Get
    End Property

    Public ReadOnly Property N1_E_AColumn As DataColumn
      Get
        Return Me.dcN1_E_A
      End Get
    End Property

    Public ReadOnly Property N1_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN1_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N1_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN1_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N1_E_PercColumn As DataColumn
      Get
        Return Me.dcN1_E_Perc
      End Get
    End Property

    Public ReadOnly Property N2_E_DaColumn As DataColumn
      Get
        Return Me.dcN2_E_Da
      End Get
    End Property

    Public ReadOnly Property N2_E_AColumn As DataColumn
      Get
        Return Me.dcN2_E_A
      End Get
    End Property

    Public ReadOnly Property N2_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN2_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N2_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN2_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N2_E_PercColumn As DataColumn
      Get
        Return Me.dcN2_E_Perc
      End Get
    End Property

    Public ReadOnly Property N3_E_DaColumn As DataColumn
      Get
        Return Me.dcN3_E_Da
      End Get
    End Property

    Public ReadOnly Property N3_E_AColumn As DataColumn
      Get
        Return Me.dcN3_E_A
      End Get
    End Property

    Public ReadOnly Property N3_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN3_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N3_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN3_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N3_E_PercColumn As DataColumn
      Get
        Return Me.dcN3_E_Perc
      End Get
    End Property

    Public ReadOnly Property N4_E_DaColumn As DataColumn
      Get
        Return Me.dcN4_E_Da
      End Get
    End Property

    Public ReadOnly Property N4_E_AColumn As DataColumn
      Get
        Return Me.dcN4_E_A
      End Get
    End Property

    Public ReadOnly Property N4_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN4_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N4_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN4_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N4_E_PercColumn As DataColumn
      Get
        Return Me.dcN4_E_Perc
      End Get
    End Property

    Public ReadOnly Property N5_E_DaColumn As DataColumn
      Get
        Return Me.dcN5_E_Da
      End Get
    End Property

    Public ReadOnly Property N5_E_AColumn As DataColumn
      Get
        Return Me.dcN5_E_A
      End Get
    End Property

    Public ReadOnly Property N5_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN5_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N5_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN5_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N5_E_PercColumn As DataColumn
      Get
        Return Me.dcN5_E_Perc
      End Get
    End Property

    Public ReadOnly Property N6_E_DaColumn As DataColumn
      Get
        Return Me.dcN6_E_Da
      End Get
    End Property

    Public ReadOnly Property N6_E_AColumn As DataColumn
      Get
        Return Me.dcN6_E_A
      End Get
    End Property

    Public ReadOnly Property N6_E_MinimoColumn As DataColumn
      Get
        Return Me.dcN6_E_Minimo
      End Get
    End Property

    Public ReadOnly Property N6_E_MassimoColumn As DataColumn
      Get
        Return Me.dcN6_E_Massimo
      End Get
    End Property

    Public ReadOnly Property N6_E_PercColumn As DataColumn
      Get
        Return Me.dcN6_E_Perc
      End Get
    End Property

    ''' <summary>
    ''' ImpInvioDichCNM shares its naming with ImpInvioDichRedd and ImpInvioDichIrap, but it sits
    ''' apart from them in column order.
    ''' </summary>
    Public ReadOnly Property ImpInvioDichCNMColumn As DataColumn
      Get
        Return Me.dcImpInvioDichCNM
      End Get
    End Property

    ''' <summary>
    ''' The IAcc/IIAcc pairs resume here with AddIres, then IVAFE and IVIE.
    ''' </summary>
    Public ReadOnly Property ImpAddIresIAccColumn As DataColumn
      Get
        Return Me.dcImpAddIresIAcc
      End Get
    End Property

    Public ReadOnly Property ImpAddIresIIAccColumn As DataColumn
      Get
        Return Me.dcImpAddIresIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIVAFEIAccColumn As DataColumn
      Get
        Return Me.dcImpIVAFEIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIVAFEIIAccColumn As DataColumn
      Get
        Return Me.dcImpIVAFEIIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIVIEIAccColumn As DataColumn
      Get
        Return Me.dcImpIVIEIAcc
      End Get
    End Property

    Public ReadOnly Property ImpIVIEIIAccColumn As DataColumn
      Get
        Return Me.dcImpIVIEIIAcc
      End Get
    End Property

    ''' <summary>
    ''' Sys_IdentityColumn is the last column property and follows the same dc-field pattern as the
    ''' rest.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

#End Region

    ''' <summary>
    ''' Rows.Count still includes rows marked Deleted until AcceptChanges removes them, so Count can
    ''' be larger than the number of rows whose fields can be read.
    ''' </summary>
    Public ReadOnly Property Count As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The index is a position in Rows, from 0 to Count - 1, not the code. Use FindByKey to look
    ''' a row up by code. Outside that range the collection throws IndexOutOfRangeException. The
    ''' returned row may be marked Deleted, and reading bridator fields then throws.
    ''' </summary>
    Public ReadOnly Property Item(index As Integer) As _760_166Row
      Get
        ' DirectCast is used rather than CType. Every row in Rows comes from NewRowFromBuilder, so
        ' the cast succeeds for any row the table holds.
        Return DirectCast(Me.Rows(index), _760_166Row)
      End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
      ' MyBase.Clone copies the schema and builds the new table as an instance of this derived
      ' class, which is what lets the CType succeed. No rows are copied.
      Dim tbl As _760_166DataTable = CType(MyBase.Clone, _760_166DataTable)
      ' InitVars runs on the copy, not on Me. The dc* fields belong to each table instance, and
      ' the base clone does not set them in a derived class. The copy's Column properties and
      ' bridator rows' accessors need their own columns, so keep this call between the base clone and
      ' the Return.
      tbl.InitVars()
      ' The returned table has the same columns and no rows. DataTable.Copy, which calls this
      ' Clone, is the way to get the data as well.
      Return tbl
    End Function

    ''' <summary>
    ''' NewRow builds the row through NewRowFromBuilder, so the CType cannot fail. The row starts
    ''' Detached with column defaults and is not counted by Count or found by FindByKey until it is
    ''' passed to Add_760_166Row.
    ''' </summary>
    Public Function New_760_166Row() As _760_166Row
      Return CType(Me.NewRow, _760_166Row)
    End Function


    ''' <summary>
    ''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending delete is
    ''' left for GetChanges or an adapter update. Calling Delete on the row instead keeps the
    ''' removal as a change to be saved.
    ''' </summary>
    Public Sub Remove_760_166Row(ByVal row As _760_166Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_166Row(ByVal row As _760_166Row)
      ' Rows.Add attaches a Detached row created by this table. A row that already belongs to this
      ' or another table raises ArgumentException, and a duplicate primary-key value raises
      ' ConstraintException.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' The enumerator comes straight from Rows, so For Each over the table yields Object items
      ' that are _760_166Row instances, with Deleted rows included.
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The DataTable calls this for each row it creates, whether through NewRow or while loading
    ''' data, so this is the one place _760_166Row instances come from.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
      Return New _760_166Row(builder)
    End Function

    ''' <summary>
    ''' GetRowType tells the base class which element type to use when it allocates row arrays.
    ''' Arrays returned by methods such as Select therefore hold _760_166Row elements and can be
    ''' cast to that array type.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_166Row)
    End Function

    ''' <summary>
    ''' Rows.Find matches the one-element array against the table's PrimaryKey, so the key must be a
    ''' single column. It returns Nothing when no row matches and throws MissingPrimaryKeyException
    ''' if no PrimaryKey is set. Example: FindByKey("A1") returns the row whose key column holds
    ''' "A1", or Nothing.
    ''' </summary>
    Public Function FindByKey(Codice As String) As _760_166Row
      Return DirectCast(Me.Rows.Find(New Object() {Codice}), _760_166Row)
    End Function

  End Class

#End Region

#Region " DataRow "
  <System.Diagnostics.DebuggerStepThrough()>
  Partial Public Class _760_166Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Constructors / Destructors"
    ''' <summary>
    ''' The builder is supplied only by the table's own row creation, so a row cannot be built on
    ''' its own. dt760_166 is set once here, and every accessor below goes through it.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' This line must follow MyBase.New, because the builder attaches the row to bridator table in
      ' the base constructor. Before that, Me.Table has no value to cast. The cast holds because
      ' rows are created only by this table's NewRowFromBuilder, and the constructor is Friend.
      Me.dt760_166 = DirectCast(Me.Table, _760_166DataTable)
    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Each getter reads Me(column), which returns the current value and throws for a Deleted row.
    ''' It then passes that raw value and the column name to the base helper, which decides the
    ''' String that comes back. Example: on a fresh NewRow row, the helper receives the column's
    ''' default value.
    ''' </summary>
    Public Property FLAG As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.FLAGColumn), Me.dt760_166.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The setter evaluates Me(column) before calling SetField, so on a Deleted row it throws
        ' before SetField runs. SetField receives the current value, the new value and the column
        ' name.
        Me.SetField(Me(Me.dt760_166.FLAGColumn), value, Me.dt760_166.FLAGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatVar and OraVar are typed as String, so this class does no date or time parsing; any
    ''' format inside them is left to callers.
    ''' </summary>
    Public Property DatVar As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.DatVarColumn), Me.dt760_166.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_166.DatVarColumn), value, Me.dt760_166.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.OraVarColumn), Me.dt760_166.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_166.OraVarColumn), value, Me.dt760_166.OraVarColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' FlagEdit and FLAG are separate columns with the same String pattern, and writing one leaves
    ''' the other unchanged.
    ''' </summary>
    Public Property FlagEdit As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.FlagEditColumn), Me.dt760_166.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_166.FlagEditColumn), value, Me.dt760_166.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Setting Codice on a row that is already in Rows goes through the same SetField path. If
    ''' Codice is the PrimaryKey column, a value already used by another row raises
    ''' ConstraintException.
    ''' </summary>
    Public Property Codice As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.CodiceColumn), Me.dt760_166.CodiceColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_166.CodiceColumn), value, Me.dt760_166.CodiceColumn.ColumnName)
      End Set
    End Property

    Public Property Descrizione As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_166.DescrizioneColumn), Me.dt760_166.DescrizioneColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_166.DescrizioneColumn), value, Me.dt760_166.DescrizioneColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' GetFieldDec is called here with False, which is the same call the read-only overload makes
    ''' when passed False. S_Base and S_Base(False) therefore return the same value.
    ''' </summary>
    Public Property S_Base As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_166.S_BaseColumn), Me.dt760_166.S_BaseColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt760_166.S_BaseColumn), value, Me.dt760_166.S_BaseColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This read-only overload works on the same column as the parameterless S_Base, and bridator
    ''' Boolean is passed to GetFieldDec unchanged. Writing still goes through the parameterless
    ''' property, since this one has no setter.
    ''' </summary>
    Public ReadOnly Property S_Base(bolNegative As Boolean) As Decimal
      Get
        ' The row and the column are the same for True and False, so the two reads differ only in
        ' the flag GetFieldDec receives.
        Return Me.GetFieldDec(Me(Me.dt760_166.S_BaseColumn), Me.dt760_166.S_BaseColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

  End Class

#End Region
#End Region


End Class
