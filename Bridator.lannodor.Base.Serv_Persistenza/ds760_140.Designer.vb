Option Strict Off
Option Explicit On

Partial Public Class ds760_140
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_140DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property ReddCompl_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddCompl_P
            End Get
        End Property
        
        Public ReadOnly Property PerdPerImpPrec_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPerImpPrec_P
            End Get
        End Property
        
        Public ReadOnly Property ACEStartLib_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACEStartLib_P
            End Get
        End Property
        
        Public ReadOnly Property ReddImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImp_P
            End Get
        End Property
        
        Public ReadOnly Property CredImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredImp_P
            End Get
        End Property
        
        Public ReadOnly Property Rit_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRit_P
            End Get
        End Property
        
        Public ReadOnly Property Acc_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAcc_P
            End Get
        End Property
        
        Public ReadOnly Property Altri_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltri_P
            End Get
        End Property
        
        Public ReadOnly Property EccPrecDic_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccPrecDic_P
            End Get
        End Property
        
        Public ReadOnly Property EccCompF24_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccCompF24_P
            End Get
        End Property
        
        Public ReadOnly Property EccAttBen_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccAttBen_P
            End Get
        End Property
        
        Public ReadOnly Property CredImpBen_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredImpBen_P
            End Get
        End Property
        
        Public ReadOnly Property ReddEst_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEst_P
            End Get
        End Property
        
        Public ReadOnly Property EccImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccImp_P
            End Get
        End Property
        
        Public ReadOnly Property ReddImpEstPart_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpEstPart_P
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod01
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod02
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod03
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod05
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod06
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod09
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodVS
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodTS
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod17
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod20
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod24
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod28
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod34
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod38
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod41
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod42
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod43
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod44
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod45
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod48
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod49
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod50
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod51
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod53
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod54
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod55
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod57
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod58
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod59
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod60
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod62
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod63
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod69
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod70
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod71
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod72
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod73
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod74Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod74
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod75
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod77
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod78
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod80
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod81Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod81
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod85
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod86Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod86
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod87Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod87
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod88Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod88
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod89Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod89
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod90
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod93
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod94
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod96
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG4
            End Get
        End Property
        
        Public ReadOnly Property Tot_U26_c1_Cod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U26_c1_Cod23
            End Get
        End Property
        
        Public ReadOnly Property Tot_U26_c2_Cod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U26_c2_Cod23
            End Get
        End Property
        
        Public ReadOnly Property Tot_U36_Int_Cod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U36_Int_Cod76
            End Get
        End Property
        
        Public ReadOnly Property Tot_U36_Cap_Cod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U36_Cap_Cod76
            End Get
        End Property
        
        Public ReadOnly Property Tot_U406_Cod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U406_Cod99
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec
            End Get
        End Property
        
        Public ReadOnly Property S291PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291Periodo
            End Get
        End Property
        
        Public ReadOnly Property PN1_S_daRN1c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_S_daRN1c1
            End Get
        End Property
        
        Public ReadOnly Property PN1_S_daRN1c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_S_daRN1c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PN1_E_daRN13c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_E_daRN13c3
            End Get
        End Property
        
        Public ReadOnly Property PN1_E_daRN13c3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_E_daRN13c3_Ires
            End Get
        End Property
        
        Public ReadOnly Property PN1_S_daRS113c16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_S_daRS113c16
            End Get
        End Property
        
        Public ReadOnly Property TotCredDiCuiCL_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredDiCuiCL_IV
            End Get
        End Property
        
        Public ReadOnly Property TotCredDiCuiCS_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCredDiCuiCS_IV
            End Get
        End Property
        
        Public ReadOnly Property PN9_S_DaRS462Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_S_DaRS462
            End Get
        End Property
        
        Public ReadOnly Property PN9_S_DaRF68c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_S_DaRF68c9
            End Get
        End Property
        
        Public ReadOnly Property PN9_S_DaRL4c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_S_DaRL4c10
            End Get
        End Property
        
        Public ReadOnly Property PN9c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9c4
            End Get
        End Property
        
        Public ReadOnly Property PN10DaRS411Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN10DaRS411
            End Get
        End Property
        
        Public ReadOnly Property PN10DaRS410Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN10DaRS410
            End Get
        End Property
        
        Public ReadOnly Property PN10DaRS493Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN10DaRS493
            End Get
        End Property
        
        Public ReadOnly Property PN10DaRS84Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN10DaRS84
            End Get
        End Property
        
        Public ReadOnly Property PN9_E_DaRS462Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_E_DaRS462
            End Get
        End Property
        
        Public ReadOnly Property PN9_E_DaRF66c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_E_DaRF66c8
            End Get
        End Property
        
        Public ReadOnly Property PN9_E_DaRL4c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_E_DaRL4c10
            End Get
        End Property
        
        Public ReadOnly Property PN9_E_DaRG34c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN9_E_DaRG34c8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod2HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod2H
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod2LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod2L
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod3H
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod3L
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN6
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_140Row
            Get
                Return CType(Me.Rows(index),_760_140Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_140DataTable = CType(MyBase.Clone,_760_140DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_140Row() As _760_140Row
            Return CType(Me.NewRow,_760_140Row)
        End Function
        
        Public Sub Remove_760_140Row(ByVal row As _760_140Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_140Row(ByVal row As _760_140Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_140Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_140Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_140Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_140Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_140Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_140 As _760_140DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_140 = CType(Me.Table,_760_140DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_140.FLAGColumn), Me.dt760_140.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.FLAGColumn), value, Me.dt760_140.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_140.DatVarColumn), Me.dt760_140.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.DatVarColumn), value, Me.dt760_140.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_140.OraVarColumn), Me.dt760_140.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.OraVarColumn), value, Me.dt760_140.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_140.FlagEditColumn), Me.dt760_140.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.FlagEditColumn), value, Me.dt760_140.FlagEditColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
