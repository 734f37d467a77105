Option Strict Off
Option Explicit On

Partial Public Class ds760_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property ProvNoCompAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompAltro
            End Get
        End Property
        
        Public ReadOnly Property ProvNoCompDaRQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompDaRQ
            End Get
        End Property
        
        Public ReadOnly Property ProvNoCompUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompUnico
            End Get
        End Property
        
        Public ReadOnly Property DiffCambiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffCambiDim
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_DivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_DivSucc
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_BlackLisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_BlackLis
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_Unico
            End Get
        End Property
        
        Public ReadOnly Property DivIncassatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivIncassati
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_DivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_DivSucc
            End Get
        End Property
        
        Public ReadOnly Property DivInc_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivInc_BlackList
            End Get
        End Property
        
        Public ReadOnly Property DivEscl_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEscl_BlackList
            End Get
        End Property
        
        Public ReadOnly Property UtiliInt_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiliInt_BlackList
            End Get
        End Property
        
        Public ReadOnly Property EsclInt_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsclInt_BlackList
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_BlackList
            End Get
        End Property
        
        Public ReadOnly Property IntEsclusi_BlackListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntEsclusi_BlackList
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_Unico
            End Get
        End Property
        
        Public ReadOnly Property UtiPrivUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiPrivUnico
            End Get
        End Property
        
        Public ReadOnly Property ReddAgevDaCTRLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddAgevDaCTRLT
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteAltro
            End Get
        End Property
        
        Public ReadOnly Property BonusCapEsenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBonusCapEsente
            End Get
        End Property
        
        Public ReadOnly Property PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteImpSocC4
            End Get
        End Property
        
        Public ReadOnly Property EsNaviPescaC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsNaviPescaC5
            End Get
        End Property
        
        Public ReadOnly Property FinEticaDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFinEticaDet
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteTOT
            End Get
        End Property
        
        Public ReadOnly Property CompNegSC_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegSC_SP
            End Get
        End Property
        
        Public ReadOnly Property RimanenzaSC_SPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimanenzaSC_SP
            End Get
        End Property
        
        Public ReadOnly Property IFRS9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIFRS9
            End Get
        End Property
        
        Public ReadOnly Property CompNegTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompNegTOT
            End Get
        End Property
        
        Public ReadOnly Property RimanOp_SP_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimanOp_SP_ENC
            End Get
        End Property
        
        Public ReadOnly Property NumGGItaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGIta
            End Get
        End Property
        
        Public ReadOnly Property NumGGEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumGGEst
            End Get
        End Property
        
        Public ReadOnly Property C06SpeseManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC06SpeseMan
            End Get
        End Property
        
        Public ReadOnly Property C07AbPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcC07AbPrinc
            End Get
        End Property
        
        Public ReadOnly Property C08C1093Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC08C1093
            End Get
        End Property
        
        Public ReadOnly Property C08C1094Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcC08C1094
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_Ric85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_Ric85
            End Get
        End Property
        
        Public ReadOnly Property DedCarbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDedCarb
            End Get
        End Property
        
        Public ReadOnly Property ImuVersataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImuVersata
            End Get
        End Property
        
        Public ReadOnly Property VarDivSucc99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDivSucc99
            End Get
        End Property
        
        Public ReadOnly Property NoROLFiscDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNoROLFiscDim
            End Get
        End Property
        
        Public ReadOnly Property SterilCoopDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSterilCoopDim
            End Get
        End Property
        
        Public ReadOnly Property ImpIndirEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpIndirEsPrec
            End Get
        End Property
        
        Public ReadOnly Property CostiEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiEsPrec
            End Get
        End Property
        
        Public ReadOnly Property QuoLeaseBk_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoLeaseBk_04
            End Get
        End Property
        
        Public ReadOnly Property EntiFin99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEntiFin99
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteCoopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteCoop
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod01
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal01
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod02
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property FlagCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagCod03
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod07
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal07
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod08
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal08
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod11
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal11
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property FlagIrapVirtuale10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagIrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal14
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal15
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal16
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod17
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal17
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod18
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal18
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod19
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal19
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod20
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod21
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal21
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod22
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod24
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal24
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod25
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal25
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod27
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod28
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod29
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod30
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal30
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod31
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal31
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod32
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal32
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod33
            End Get
        End Property
        
        Public ReadOnly Property FlagIrapCod33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagIrapCod33
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal33
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod37
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal40
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property FlagVarDimVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod46
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal46
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod48
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal48
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod49
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal49
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod51
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal51
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod52
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal52
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod53
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal53
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod55
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal56
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal57
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal59
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal63
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod64Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod64
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal64Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal64
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod65
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal65
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal67
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod70
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal70
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod73
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal73
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod78
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal78
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal79
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal80
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod99
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal99
            End Get
        End Property
        
        Public ReadOnly Property AltreVarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property VarDimTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property SommaAlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSommaAlg
            End Get
        End Property
        
        Public ReadOnly Property S100_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS100_c2
            End Get
        End Property
        
        Public ReadOnly Property ReddPartAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPartAltro
            End Get
        End Property
        
        Public ReadOnly Property S100_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS100_c1
            End Get
        End Property
        
        Public ReadOnly Property RedPartAltroMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedPartAltroMin
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c2
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c1
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property
        
        Public ReadOnly Property ReddImposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImposte
            End Get
        End Property
        
        Public ReadOnly Property RitPrecC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitPrecC1
            End Get
        End Property
        
        Public ReadOnly Property RitProvC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitProvC1
            End Get
        End Property
        
        Public ReadOnly Property RitBonificiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitBonifici
            End Get
        End Property
        
        Public ReadOnly Property RitAttC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitAttC1
            End Get
        End Property
        
        Public ReadOnly Property TotRitenuteC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRitenuteC1
            End Get
        End Property
        
        Public ReadOnly Property TotRitenutePNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRitenutePN
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c1
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c2
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c3
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c1
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c3
            End Get
        End Property
        
        Public ReadOnly Property SituazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSituazione
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreFondTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreEsteroTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_CreAltriTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_RitC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property AV_RitTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_RitTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_EccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_AccTrasTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImpEstereTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpSostC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImpSostC1
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpSostTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImpSostTrust
            End Get
        End Property
        
        Public ReadOnly Property ProventiC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProventiC1
            End Get
        End Property
        
        Public ReadOnly Property ProventiC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcProventiC2
            End Get
        End Property
        
        Public ReadOnly Property PlusvNoIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvNoIrap
            End Get
        End Property
        
        Public ReadOnly Property PlusvPatrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPatr
            End Get
        End Property
        
        Public ReadOnly Property PerdScomC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdScomC2
            End Get
        End Property
        
        Public ReadOnly Property ReddImpC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpC1
            End Get
        End Property
        
        Public ReadOnly Property ReddImpC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpC2
            End Get
        End Property
        
        Public ReadOnly Property SommaAlg_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSommaAlg_Rid
            End Get
        End Property
        
        Public ReadOnly Property VarDim28_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDim28_Ires
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal29_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal29_Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvNoComp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal53_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal53_Ires
            End Get
        End Property
        
        Public ReadOnly Property FlagSommaAlgIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagSommaAlgIres
            End Get
        End Property
        
        Public ReadOnly Property SommaAlgIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSommaAlgIres
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOTIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPart_TOTIres
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPart_TOTIres
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerditeNoCompIres
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddLordo_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property RedditoIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedditoIres
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddTrust_c3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTrust_c3Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdPrecTrust_c3Ires
            End Get
        End Property
        
        Public ReadOnly Property SocSport_IredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSocSport_Ired
            End Get
        End Property
        
        Public ReadOnly Property PerdScomC2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdScomC2Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddImpC1IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpC1Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddImpC2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpC2Ires
            End Get
        End Property
    End Class
    
End Class
