Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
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
        
        Public ReadOnly Property PronStaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        Public ReadOnly Property TipoBilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoBil
            End Get
        End Property
        
        Public ReadOnly Property SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property
        
        Public ReadOnly Property ConfrontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConfronto
            End Get
        End Property
        
        Public ReadOnly Property PeriodoCorrenteIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoCorrenteIni
            End Get
        End Property
        
        Public ReadOnly Property PeriodoCorrenteFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoCorrenteFin
            End Get
        End Property
        
        Public ReadOnly Property PeriodoPrecIni1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoPrecIni1
            End Get
        End Property
        
        Public ReadOnly Property PeriodoPrecFin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcPeriodoPrecFin1
            End Get
        End Property
        
        Public ReadOnly Property ConsorziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConsorzi
            End Get
        End Property
        
        Public ReadOnly Property ScaricaDettaglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcScaricaDettaglio
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Var_DataContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataContab
            End Get
        End Property
        
        Public ReadOnly Property Var_OraContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraContab
            End Get
        End Property
        
        Public ReadOnly Property Var_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property
        
        Public ReadOnly Property Var_OraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property
        
        Public ReadOnly Property Var_DataCCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataCCIAA
            End Get
        End Property
        
        Public ReadOnly Property Var_OraCCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraCCIAA
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpCCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpCCIAA
            End Get
        End Property
        
        Public ReadOnly Property NumPraticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumPratica
            End Get
        End Property
        
        Public ReadOnly Property ArcPraticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArcPratica
            End Get
        End Property
        
        Public ReadOnly Property CompilaS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompilaS3
            End Get
        End Property
        
        Public ReadOnly Property CompilaModSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompilaModS
            End Get
        End Property
        
        Public ReadOnly Property ConfermaSociColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConfermaSoci
            End Get
        End Property
        
        Public ReadOnly Property Filler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property
        
        Public ReadOnly Property BarrTracontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarrTracont
            End Get
        End Property
        
        Public ReadOnly Property LavDocWordFinitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavDocWordFinito
            End Get
        End Property
        
        Public ReadOnly Property BilancioWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBilancioWGen
            End Get
        End Property
        
        Public ReadOnly Property SituPatrWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSituPatrWGen
            End Get
        End Property
        
        Public ReadOnly Property RelaGestWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaGestWGen
            End Get
        End Property
        
        Public ReadOnly Property RelaCollWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaCollWGen
            End Get
        End Property
        
        Public ReadOnly Property RelaReviWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaReviWGen
            End Get
        End Property
        
        Public ReadOnly Property VerbApprWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerbApprWGen
            End Get
        End Property
        
        Public ReadOnly Property Verb180gWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerb180gWGen
            End Get
        End Property
        
        Public ReadOnly Property VerbNomiWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerbNomiWGen
            End Get
        End Property
        
        Public ReadOnly Property VerbAsseWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerbAsseWGen
            End Get
        End Property
        
        Public ReadOnly Property VerbRiunWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerbRiunWGen
            End Get
        End Property
        
        Public ReadOnly Property CreazioneBilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneBil
            End Get
        End Property
        
        Public ReadOnly Property CreazioneConsorziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneConsorzi
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaGestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaGest
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaColl
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaReviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaRevi
            End Get
        End Property
        
        Public ReadOnly Property CreazioneVerbaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneVerbale
            End Get
        End Property
        
        Public ReadOnly Property CreazioneVerbApprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneVerbAppr
            End Get
        End Property
        
        Public ReadOnly Property CreazioneVerbDeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneVerbDese
            End Get
        End Property
        
        Public ReadOnly Property CreazioneNotaDepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneNotaDepo
            End Get
        End Property
        
        Public ReadOnly Property CreazioneNotaInteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneNotaInte
            End Get
        End Property
        
        Public ReadOnly Property CreazioneXbrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneXbrl
            End Get
        End Property
        
        Public ReadOnly Property MailBilancioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailBilancio
            End Get
        End Property
        
        Public ReadOnly Property MailConsorziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailConsorzi
            End Get
        End Property
        
        Public ReadOnly Property MailRelaGestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRelaGest
            End Get
        End Property
        
        Public ReadOnly Property MailRelaCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRelaColl
            End Get
        End Property
        
        Public ReadOnly Property MailRevisoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRevisore
            End Get
        End Property
        
        Public ReadOnly Property MailVerbaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbale
            End Get
        End Property
        
        Public ReadOnly Property MailVerbApprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbAppr
            End Get
        End Property
        
        Public ReadOnly Property MailVerbCdAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbCdA
            End Get
        End Property
        
        Public ReadOnly Property MailVerbNomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbNomi
            End Get
        End Property
        
        Public ReadOnly Property MailVerbDeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbDese
            End Get
        End Property
        
        Public ReadOnly Property MailNotaDepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailNotaDepo
            End Get
        End Property
        
        Public ReadOnly Property MailIstanzaXBRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailIstanzaXBRL
            End Get
        End Property
        
        Public ReadOnly Property MailInviataAnaBilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailInviataAnaBil
            End Get
        End Property
        
        Public ReadOnly Property TrasTracontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasTracont
            End Get
        End Property
        
        Public ReadOnly Property CoopMutuaPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCoopMutuaPrev
            End Get
        End Property
        
        Public ReadOnly Property Filler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller19
            End Get
        End Property
        
        Public ReadOnly Property CalcBilRiclaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcBilRicla
            End Get
        End Property
        
        Public ReadOnly Property RiclaFinanziarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiclaFinanziario
            End Get
        End Property
        
        Public ReadOnly Property CalcRendicontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcRendiconto
            End Get
        End Property
        
        Public ReadOnly Property RicalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicalcolo
            End Get
        End Property
        
        Public ReadOnly Property AggNotaIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAggNotaInt
            End Get
        End Property
        
        Public ReadOnly Property UltPagBilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUltPagBil
            End Get
        End Property
        
        Public ReadOnly Property TrasfSociColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasfSoci
            End Get
        End Property
        
        Public ReadOnly Property TrasTracont_RicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasTracont_Ric
            End Get
        End Property
        
        Public ReadOnly Property NumPraticaConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumPraticaCon
            End Get
        End Property
        
        Public ReadOnly Property ArcPraticaConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArcPraticaCon
            End Get
        End Property
        
        Public ReadOnly Property CompilaS3ConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompilaS3Con
            End Get
        End Property
        
        Public ReadOnly Property ConfermaSociConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConfermaSociCon
            End Get
        End Property
        
        Public ReadOnly Property CompilaModSConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompilaModSCon
            End Get
        End Property
        
        Public ReadOnly Property Var_DataConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataCon
            End Get
        End Property
        
        Public ReadOnly Property Var_OraConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraCon
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpCon
            End Get
        End Property
        
        Public ReadOnly Property Var_DataCCIAAConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataCCIAACon
            End Get
        End Property
        
        Public ReadOnly Property Var_OraCCIAAConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraCCIAACon
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpCCIAAConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_SiglaOpCCIAACon
            End Get
        End Property
        
        Public ReadOnly Property LavDocWordFinitoConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLavDocWordFinitoCon
            End Get
        End Property
        
        Public ReadOnly Property BilancioWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBilancioWGenCon
            End Get
        End Property
        
        Public ReadOnly Property NotaInteWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNotaInteWGenCon
            End Get
        End Property
        
        Public ReadOnly Property RelaGestWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaGestWGenCon
            End Get
        End Property
        
        Public ReadOnly Property RelaCollWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaCollWGenCon
            End Get
        End Property
        
        Public ReadOnly Property RelaReviWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRelaReviWGenCon
            End Get
        End Property
        
        Public ReadOnly Property VerbApprWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerbApprWGenCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneNotaAlConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneNotaAlCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaGeConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaGeCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaCoConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaCoCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneRelaReConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneRelaReCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneVerbalConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneVerbalCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneXbrlConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneXbrlCon
            End Get
        End Property
        
        Public ReadOnly Property MailBilancioConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailBilancioCon
            End Get
        End Property
        
        Public ReadOnly Property MailNotaInteConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailNotaInteCon
            End Get
        End Property
        
        Public ReadOnly Property MailRelaGestConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRelaGestCon
            End Get
        End Property
        
        Public ReadOnly Property MailRelaCollConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRelaCollCon
            End Get
        End Property
        
        Public ReadOnly Property MailRevisoreConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailRevisoreCon
            End Get
        End Property
        
        Public ReadOnly Property MailVerbaleConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailVerbaleCon
            End Get
        End Property
        
        Public ReadOnly Property MailIstanzaXBRLConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailIstanzaXBRLCon
            End Get
        End Property
        
        Public ReadOnly Property CodicePraticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodicePratica
            End Get
        End Property
        
        Public ReadOnly Property CodicePraticaConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodicePraticaCon
            End Get
        End Property
        
        Public ReadOnly Property TipoNota_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoNota_Cons
            End Get
        End Property
        
        Public ReadOnly Property CoopMutuaPrev_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCoopMutuaPrev_Cons
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property InseRendiFin_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInseRendiFin_Cons
            End Get
        End Property
        
        Public ReadOnly Property InseAnaReddi_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInseAnaReddi_Cons
            End Get
        End Property
        
        Public ReadOnly Property AggNotaIntConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAggNotaIntCons
            End Get
        End Property
        
        Public ReadOnly Property AllegatiWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAllegatiWGenCon
            End Get
        End Property
        
        Public ReadOnly Property CreazioneAllegaConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreazioneAllegaCon
            End Get
        End Property
        
        Public ReadOnly Property MailAllegatiConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailAllegatiCon
            End Get
        End Property
        
        Public ReadOnly Property NewPerImpoXBRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNewPerImpoXBRL
            End Get
        End Property
        
        Public ReadOnly Property NewPerImpoXBRL_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNewPerImpoXBRL_Cons
            End Get
        End Property
        
        Public ReadOnly Property Var_DataImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_DataImp
            End Get
        End Property
        
        Public ReadOnly Property Var_OraImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVar_OraImp
            End Get
        End Property
        
        Public ReadOnly Property TraContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTraCont
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraContUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_TraImpUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_TraImpUnNec
            End Get
        End Property
        
        Public ReadOnly Property BilValutaWGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBilValutaWGen
            End Get
        End Property
        
        Public ReadOnly Property MailBilValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailBilValuta
            End Get
        End Property
        
        Public ReadOnly Property BilValutaWGenConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBilValutaWGenCon
            End Get
        End Property
        
        Public ReadOnly Property MailBilValutaConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailBilValutaCon
            End Get
        End Property
        
        Public ReadOnly Property LinguaStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLinguaStp
            End Get
        End Property
        
        Public ReadOnly Property CodiceValutaStpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodiceValutaStp
            End Get
        End Property
        
        Public ReadOnly Property LinguaStpConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcLinguaStpCon
            End Get
        End Property
        
        Public ReadOnly Property CodiceValutaStpConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodiceValutaStpCon
            End Get
        End Property
        
        Public ReadOnly Property RiservaConvConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiservaConvCon
            End Get
        End Property
        
        Public ReadOnly Property DifferenzaConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDifferenzaConv
            End Get
        End Property
        
        Public ReadOnly Property UtilePerditaIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtilePerditaIMP
            End Get
        End Property
        
        Public ReadOnly Property MancataQuadraturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMancataQuadratura
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        Public ReadOnly Property Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property
        
        Public ReadOnly Property SchemaNotaInteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSchemaNotaInte
            End Get
        End Property
        
        Public ReadOnly Property CompBilOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompBilOrd
            End Get
        End Property
        
        Public ReadOnly Property XBRLSenzaImportiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcXBRLSenzaImporti
            End Get
        End Property
        
        Public ReadOnly Property XBRLConDichConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcXBRLConDichConf
            End Get
        End Property
        
        Public ReadOnly Property MetodoRendicontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMetodoRendiconto
            End Get
        End Property
        
        Public ReadOnly Property TassoUtilizzataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassoUtilizzata
            End Get
        End Property
        
        Public ReadOnly Property TassoUtilizzataConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassoUtilizzataCon
            End Get
        End Property
        
        Public ReadOnly Property GenXBRLConConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGenXBRLConConf
            End Get
        End Property
        
        Public ReadOnly Property EscludiBilancioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEscludiBilancio
            End Get
        End Property
        
        Public ReadOnly Property FormatoFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFormatoFile
            End Get
        End Property
        
        Public ReadOnly Property MailXbrlDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMailXbrlDoc
            End Get
        End Property
        
        Public ReadOnly Property MessaggiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property
        
        Public ReadOnly Property StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStartUp
            End Get
        End Property
        
        Public ReadOnly Property Rich_N01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N01
            End Get
        End Property
        
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property
        
        Public ReadOnly Property Rich_N02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N02
            End Get
        End Property
        
        Public ReadOnly Property Rich_N03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N03
            End Get
        End Property
        
        Public ReadOnly Property Rich_N96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N96
            End Get
        End Property
        
        Public ReadOnly Property Rich_N98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N98
            End Get
        End Property
        
        Public ReadOnly Property Rich_N04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N04
            End Get
        End Property
        
        Public ReadOnly Property Rich_N06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N06
            End Get
        End Property
        
        Public ReadOnly Property Rich_N05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N05
            End Get
        End Property
        
        Public ReadOnly Property Rich_N07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N07
            End Get
        End Property
        
        Public ReadOnly Property Rich_N08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N08
            End Get
        End Property
        
        Public ReadOnly Property Rich_N09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N09
            End Get
        End Property
        
        Public ReadOnly Property Rich_N10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N10
            End Get
        End Property
        
        Public ReadOnly Property Rich_N11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N11
            End Get
        End Property
        
        Public ReadOnly Property Rich_N12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N12
            End Get
        End Property
        
        Public ReadOnly Property Rich_N13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N13
            End Get
        End Property
        
        Public ReadOnly Property Rich_N14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N14
            End Get
        End Property
        
        Public ReadOnly Property Rich_N15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N15
            End Get
        End Property
        
        Public ReadOnly Property Rich_N16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N16
            End Get
        End Property
        
        Public ReadOnly Property Rich_N17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N17
            End Get
        End Property
        
        Public ReadOnly Property Rich_N18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N18
            End Get
        End Property
        
        Public ReadOnly Property Rich_N85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N85
            End Get
        End Property
        
        Public ReadOnly Property Rich_N19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N19
            End Get
        End Property
        
        Public ReadOnly Property Rich_N20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N20
            End Get
        End Property
        
        Public ReadOnly Property Rich_N21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N21
            End Get
        End Property
        
        Public ReadOnly Property Rich_N22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N22
            End Get
        End Property
        
        Public ReadOnly Property Rich_N23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N23
            End Get
        End Property
        
        Public ReadOnly Property Rich_N24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N24
            End Get
        End Property
        
        Public ReadOnly Property Rich_N25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N25
            End Get
        End Property
        
        Public ReadOnly Property Rich_N26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N26
            End Get
        End Property
        
        Public ReadOnly Property Rich_N65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N65
            End Get
        End Property
        
        Public ReadOnly Property Rich_N92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N92
            End Get
        End Property
        
        Public ReadOnly Property Rich_N27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N27
            End Get
        End Property
        
        Public ReadOnly Property Rich_N90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N90
            End Get
        End Property
        
        Public ReadOnly Property Rich_N28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N28
            End Get
        End Property
        
        Public ReadOnly Property Rich_N30Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N30
            End Get
        End Property
        
        Public ReadOnly Property Rich_N31Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N31
            End Get
        End Property
        
        Public ReadOnly Property Rich_N32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N32
            End Get
        End Property
        
        Public ReadOnly Property Rich_N33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N33
            End Get
        End Property
        
        Public ReadOnly Property Rich_N34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N34
            End Get
        End Property
        
        Public ReadOnly Property Rich_N35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N35
            End Get
        End Property
        
        Public ReadOnly Property Rich_N69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N69
            End Get
        End Property
        
        Public ReadOnly Property Rich_N36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N36
            End Get
        End Property
        
        Public ReadOnly Property Rich_N37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N37
            End Get
        End Property
        
        Public ReadOnly Property Rich_N38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N38
            End Get
        End Property
        
        Public ReadOnly Property Rich_N39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N39
            End Get
        End Property
        
        Public ReadOnly Property Rich_N40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N40
            End Get
        End Property
        
        Public ReadOnly Property Rich_N41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N41
            End Get
        End Property
        
        Public ReadOnly Property Rich_N42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N42
            End Get
        End Property
        
        Public ReadOnly Property Rich_N43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N43
            End Get
        End Property
        
        Public ReadOnly Property Rich_N44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N44
            End Get
        End Property
        
        Public ReadOnly Property Rich_N45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N45
            End Get
        End Property
        
        Public ReadOnly Property Rich_N46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N46
            End Get
        End Property
        
        Public ReadOnly Property Rich_N47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N47
            End Get
        End Property
        
        Public ReadOnly Property Rich_N50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N50
            End Get
        End Property
        
        Public ReadOnly Property Rich_N51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N51
            End Get
        End Property
        
        Public ReadOnly Property Rich_N52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N52
            End Get
        End Property
        
        Public ReadOnly Property Rich_N53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N53
            End Get
        End Property
        
        Public ReadOnly Property Rich_N54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N54
            End Get
        End Property
        
        Public ReadOnly Property Rich_N55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N55
            End Get
        End Property
        
        Public ReadOnly Property Rich_N57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N57
            End Get
        End Property
        
        Public ReadOnly Property Rich_N58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N58
            End Get
        End Property
        
        Public ReadOnly Property Rich_N61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N61
            End Get
        End Property
        
        Public ReadOnly Property Rich_N64Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N64
            End Get
        End Property
        
        Public ReadOnly Property Rich_N66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N66
            End Get
        End Property
        
        Public ReadOnly Property Rich_N62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N62
            End Get
        End Property
        
        Public ReadOnly Property Rich_N63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N63
            End Get
        End Property
        
        Public ReadOnly Property Rich_N67Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N67
            End Get
        End Property
        
        Public ReadOnly Property Rich_N70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N70
            End Get
        End Property
        
        Public ReadOnly Property Rich_N72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N72
            End Get
        End Property
        
        Public ReadOnly Property Rich_N73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N73
            End Get
        End Property
        
        Public ReadOnly Property Rich_N84Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N84
            End Get
        End Property
        
        Public ReadOnly Property Rich_N74Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N74
            End Get
        End Property
        
        Public ReadOnly Property Rich_N75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N75
            End Get
        End Property
        
        Public ReadOnly Property Rich_N76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N76
            End Get
        End Property
        
        Public ReadOnly Property Rich_N77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N77
            End Get
        End Property
        
        Public ReadOnly Property Rich_N78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N78
            End Get
        End Property
        
        Public ReadOnly Property Rich_N68Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N68
            End Get
        End Property
        
        Public ReadOnly Property Rich_N79Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N79
            End Get
        End Property
        
        Public ReadOnly Property Rich_N97Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N97
            End Get
        End Property
        
        Public ReadOnly Property Rich_N80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N80
            End Get
        End Property
        
        Public ReadOnly Property Rich_N81Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N81
            End Get
        End Property
        
        Public ReadOnly Property Rich_N82Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N82
            End Get
        End Property
        
        Public ReadOnly Property Rich_N83Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRich_N83
            End Get
        End Property
        
        Public ReadOnly Property Comp_N01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N01
            End Get
        End Property
        
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property
        
        Public ReadOnly Property Comp_N02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N02
            End Get
        End Property
        
        Public ReadOnly Property Comp_N03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N03
            End Get
        End Property
        
        Public ReadOnly Property Comp_N96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N96
            End Get
        End Property
        
        Public ReadOnly Property Comp_N98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N98
            End Get
        End Property
        
        Public ReadOnly Property Comp_N04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N04
            End Get
        End Property
        
        Public ReadOnly Property Comp_N06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N06
            End Get
        End Property
        
        Public ReadOnly Property Comp_N05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N05
            End Get
        End Property
        
        Public ReadOnly Property Comp_N07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N07
            End Get
        End Property
        
        Public ReadOnly Property Comp_N08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N08
            End Get
        End Property
        
        Public ReadOnly Property Comp_N09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N09
            End Get
        End Property
        
        Public ReadOnly Property Comp_N10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N10
            End Get
        End Property
        
        Public ReadOnly Property Comp_N11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N11
            End Get
        End Property
        
        Public ReadOnly Property Comp_N12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N12
            End Get
        End Property
        
        Public ReadOnly Property Comp_N13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N13
            End Get
        End Property
        
        Public ReadOnly Property Comp_N14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N14
            End Get
        End Property
        
        Public ReadOnly Property Comp_N15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N15
            End Get
        End Property
        
        Public ReadOnly Property Comp_N16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N16
            End Get
        End Property
        
        Public ReadOnly Property Comp_N17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N17
            End Get
        End Property
        
        Public ReadOnly Property Comp_N18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N18
            End Get
        End Property
        
        Public ReadOnly Property Comp_N85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N85
            End Get
        End Property
        
        Public ReadOnly Property Comp_N19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N19
            End Get
        End Property
        
        Public ReadOnly Property Comp_N20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N20
            End Get
        End Property
        
        Public ReadOnly Property Comp_N21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N21
            End Get
        End Property
        
        Public ReadOnly Property Comp_N22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N22
            End Get
        End Property
        
        Public ReadOnly Property Comp_N23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcComp_N23
            End Get
        End Property
        
    End Class
    
End Class
