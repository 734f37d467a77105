Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property Calc_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property
        
        Public ReadOnly Property PerIniAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerIniAlt
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_Deb
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_DaZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_DaZFU
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_AltreEccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_AltreEcc
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_Cred
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_Comp
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_CredTra
            End Get
        End Property
        
        Public ReadOnly Property K_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Deb
            End Get
        End Property
        
        Public ReadOnly Property K_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Cred
            End Get
        End Property
        
        Public ReadOnly Property K_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Rimb
            End Get
        End Property
        
        Public ReadOnly Property K_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Comp
            End Get
        End Property
        
        Public ReadOnly Property K_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Ecc
            End Get
        End Property
        
        Public ReadOnly Property K_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q2S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q2S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q2S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q2S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q2S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q3S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q3S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q3S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q3S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q3S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q3BS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q3BS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q3BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q3BS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q3BS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q4AS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q4AS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q4AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q4AS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q4AS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q4BS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q4BS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q4BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q4BS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q4BS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q5S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q5S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q5S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q5S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q5S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q6AS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q6AS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q6AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q6AS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q6AS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Att_S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Att_S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Att_S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Att_S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Att_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Att_S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Att_S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Att_S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Att_S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Att_S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Cre_S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Cre_S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Cre_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Cre_S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Cre_S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q9S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q9S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q9S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q9S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q9S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q10S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q10S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q10S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q10S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q10S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q10S_DiCuiRQ42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_DiCuiRQ42
            End Get
        End Property
        
        Public ReadOnly Property Q11S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q11S_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q11S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q11S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q11S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q11S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q12S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q12S_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q12S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q12S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q12S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q12S_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q12S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q13S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q13S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q13S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q13S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q13S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q14S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q14S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q14S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q14S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q14S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q17AS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17AS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q17AS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17AS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q17AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17AS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q17AS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17AS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q17AS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17AS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q17BS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17BS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q17BS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17BS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q17BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17BS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q17BS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17BS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q17BS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17BS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q18S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q18S_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q18S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q18S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q18S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q18S_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q18S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q19S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ19S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q19S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ19S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q19S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ19S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q20S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q20S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q20S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q20S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q20S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q23S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q23S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q23S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q23S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q23S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q23CS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q23CS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q23CS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q23CS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q23CS_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q100S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ100S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q100S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ100S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q100S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ100S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q100S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ100S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q100S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ100S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q97S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ97S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q97S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ97S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q97S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ97S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q97S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ97S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q97S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ97S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q105S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ105S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q105S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ105S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q105S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ105S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q105S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ105S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q105S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ105S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property Q106S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ106S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q106S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ106S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q106S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ106S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q15S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15S_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q15S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q15S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q15RS_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15RS_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q15RS_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15RS_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q15RS_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15RS_Ecc
            End Get
        End Property
        
        Public ReadOnly Property I1_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_Deb
            End Get
        End Property
        
        Public ReadOnly Property I1_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_Cred
            End Get
        End Property
        
        Public ReadOnly Property I1_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_Rimb
            End Get
        End Property
        
        Public ReadOnly Property I1_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_Comp
            End Get
        End Property
        
        Public ReadOnly Property I1_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_Ecc
            End Get
        End Property
        
        Public ReadOnly Property I1_SaldoVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_SaldoVersato
            End Get
        End Property
        
        Public ReadOnly Property I1_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_CredTra
            End Get
        End Property
        
        Public ReadOnly Property I2_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_Deb
            End Get
        End Property
        
        Public ReadOnly Property I2_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_Rimb
            End Get
        End Property
        
        Public ReadOnly Property I2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_Comp
            End Get
        End Property
        
        Public ReadOnly Property I2_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_Ecc
            End Get
        End Property
        
        Public ReadOnly Property I2_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_CredTra
            End Get
        End Property
        
        Public ReadOnly Property M_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Deb
            End Get
        End Property
        
        Public ReadOnly Property M_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Cred
            End Get
        End Property
        
        Public ReadOnly Property M_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Rimb
            End Get
        End Property
        
        Public ReadOnly Property M_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Comp
            End Get
        End Property
        
        Public ReadOnly Property M_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Ecc
            End Get
        End Property
        
        Public ReadOnly Property M_ImpDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_ImpDaVers
            End Get
        End Property
        
        Public ReadOnly Property M_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_CredTra
            End Get
        End Property
        
        Public ReadOnly Property M3S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3S_Deb
            End Get
        End Property
        
        Public ReadOnly Property M3S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property M3S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3S_Comp
            End Get
        End Property
        
        Public ReadOnly Property M3S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property M3S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property T_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Deb
            End Get
        End Property
        
        Public ReadOnly Property T_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Cred
            End Get
        End Property
        
        Public ReadOnly Property T_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Comp
            End Get
        End Property
        
        Public ReadOnly Property T_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T_ImpSostDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_ImpSostDov
            End Get
        End Property
        
        Public ReadOnly Property T_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_CredTra
            End Get
        End Property
        
        Public ReadOnly Property T2_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2_Deb
            End Get
        End Property
        
        Public ReadOnly Property T2_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2_Cred
            End Get
        End Property
        
        Public ReadOnly Property T2_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2_Comp
            End Get
        End Property
        
        Public ReadOnly Property T2_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2_Ecc
            End Get
        End Property
        
        Public ReadOnly Property M1_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM1_Deb
            End Get
        End Property
        
        Public ReadOnly Property M1_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM1_Rimb
            End Get
        End Property
        
        Public ReadOnly Property M1_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM1_Comp
            End Get
        End Property
        
        Public ReadOnly Property M1_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM1_Ecc
            End Get
        End Property
        
        Public ReadOnly Property M2_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Deb
            End Get
        End Property
        
        Public ReadOnly Property M2_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Cred
            End Get
        End Property
        
        Public ReadOnly Property M2_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Rimb
            End Get
        End Property
        
        Public ReadOnly Property M2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Comp
            End Get
        End Property
        
        Public ReadOnly Property M2_ImpDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_ImpDaVers
            End Get
        End Property
        
        Public ReadOnly Property M2_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Ecc
            End Get
        End Property
        
        Public ReadOnly Property M3_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3_Deb
            End Get
        End Property
        
        Public ReadOnly Property M3_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3_Rimb
            End Get
        End Property
        
        Public ReadOnly Property M3_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3_Comp
            End Get
        End Property
        
        Public ReadOnly Property M3_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q3E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q3E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q3E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q3E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q4E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q4E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q4E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q4E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q12E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q12E_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q12E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q12E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q12E_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q12E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q18E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q18E_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Cred
            End Get
        End Property
        
        Public ReadOnly Property Q18E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q18E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q18E_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property Q18E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q20E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q20E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q20E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q20E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q23E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q23E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q23E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q23E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23E_Ecc
            End Get
        End Property
    End Class
    
End Class
