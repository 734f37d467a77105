Option Strict Off
Option Explicit On

Partial Public Class ds760_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_358DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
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
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property G1_CodifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG1_Codif
            End Get
        End Property
        
        Public ReadOnly Property G1_CausaEsclStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG1_CausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property G2_RicArt85_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicArt85_c1
            End Get
        End Property
        
        Public ReadOnly Property G2_RicArt85_DedForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicArt85_DedForf
            End Get
        End Property
        
        Public ReadOnly Property G2_RicAttSin_ForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicAttSin_Forf
            End Get
        End Property
        
        Public ReadOnly Property G2_RicAltreAtt_ForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicAltreAtt_Forf
            End Get
        End Property
        
        Public ReadOnly Property G2_RicFontiRinno_ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicFontiRinno_For
            End Get
        End Property
        
        Public ReadOnly Property G2_RicEno_OleoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicEno_Oleo
            End Get
        End Property
        
        Public ReadOnly Property G2_RicArt85_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG2_RicArt85_c2
            End Get
        End Property
        
        Public ReadOnly Property G3_AltriRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG3_AltriRicavi
            End Get
        End Property
        
        Public ReadOnly Property G4_RicArt145_FlagDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG4_RicArt145_FlagDed
            End Get
        End Property
        
        Public ReadOnly Property G4_RicArt145Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG4_RicArt145
            End Get
        End Property
        
        Public ReadOnly Property G5_AdegParStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG5_AdegParStudi
            End Get
        End Property
        
        Public ReadOnly Property G5_RicNoAnnotatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG5_RicNoAnnotati
            End Get
        End Property
        
        Public ReadOnly Property G6_PlusvAut_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG6_PlusvAut_c1
            End Get
        End Property
        
        Public ReadOnly Property G6_PlusvAut_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG6_PlusvAut_c2
            End Get
        End Property
        
        Public ReadOnly Property G7_ContrAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG7_ContrAut
            End Get
        End Property
        
        Public ReadOnly Property G8_RimFinaliArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG8_RimFinaliArt92
            End Get
        End Property
        
        Public ReadOnly Property G9_RimFinaliArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG9_RimFinaliArt93
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod01
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod02
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal02
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod03
            End Get
        End Property
        
        Public ReadOnly Property G10_AlloggiSocialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_AlloggiSociali
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod04
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod08
            End Get
        End Property
        
        Public ReadOnly Property G10_UtiliSoggEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_UtiliSoggEstero
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod09
            End Get
        End Property
        
        Public ReadOnly Property G10_RedditoDaTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_RedditoDaTrust
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property G10_RecRetiImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_RecRetiImprese
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod11
            End Get
        End Property
        
        Public ReadOnly Property G10_PlusvResidenzaEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_PlusvResidenzaEs
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod12
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal12
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod16
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal16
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
        
        Public ReadOnly Property G10_VarAumCod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod20
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal20
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod21
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal21
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod22
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal22
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod23
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal23
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod25
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal25
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod26
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumVal26
            End Get
        End Property
        
        Public ReadOnly Property G10_VarAumCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_VarAumCod99
            End Get
        End Property
        
        Public ReadOnly Property G10_AltriCompPosDivSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_AltriCompPosDivS
            End Get
        End Property
        
        Public ReadOnly Property G10_TotAltriCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG10_TotAltriCompPos
            End Get
        End Property
        
        Public ReadOnly Property G12_TotCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG12_TotCompPos
            End Get
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG13_EsistIniziaArt92
            End Get
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG13_EsistIniziaArt93
            End Get
        End Property
        
        Public ReadOnly Property G13_EsistIniziaArt94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG13_EsistIniziaArt94
            End Get
        End Property
        
        Public ReadOnly Property G13_TotEsistInizialiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG13_TotEsistIniziali
            End Get
        End Property
        
        Public ReadOnly Property G15_CostiMatPrimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG15_CostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property G16_TotSpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG16_TotSpeseLavDip
            End Get
        End Property
        
        Public ReadOnly Property G17_UtiliAssociatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG17_UtiliAssociati
            End Get
        End Property
        
        Public ReadOnly Property G18_QuoteAmmortamentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG18_QuoteAmmortament
            End Get
        End Property
        
        Public ReadOnly Property G19_BeniNoSupEuro516Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG19_BeniNoSupEuro516
            End Get
        End Property
        
        Public ReadOnly Property G20_CanoniLocFinanziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG20_CanoniLocFinanzi
            End Get
        End Property
        
        Public ReadOnly Property G21_DedForfRicaviG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG21_DedForfRicaviG2
            End Get
        End Property
        
        Public ReadOnly Property G21_DedForfRicaviG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG21_DedForfRicaviG4
            End Get
        End Property
        
        Public ReadOnly Property G21_TotDedForfRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG21_TotDedForfRicavi
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod02
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod07
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal07
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod08
            End Get
        End Property
        
        Public ReadOnly Property G22_TotSpeRappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_TotSpeRapp
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod09
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal09
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod10
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal10
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod11
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal11
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property G22_IrapVirtuale10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_IrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property G22_IrapDipendenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_IrapDipendente
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal16
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod17
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal17
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod19
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal19
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod20
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod22
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod23
            End Get
        End Property
        
        Public ReadOnly Property G22_ImuDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_ImuDed
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod26
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod27
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod28
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod29
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal29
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
        
        Public ReadOnly Property G22_VarDimCod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod35
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal35
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod36
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal36
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod37
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal40Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal40
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod45
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal45
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod46
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal46
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod99
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal99
            End Get
        End Property
        
        Public ReadOnly Property G22_TotAltriCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_TotAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property G23_BonusCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_BonusCap
            End Get
        End Property
        
        Public ReadOnly Property G23_PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_PatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property G23_Documentazionec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_Documentazionec3
            End Get
        End Property
        
        Public ReadOnly Property G23_EsenteImpSocC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_EsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property G23_EsenteImpSocC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_EsenteImpSocC4
            End Get
        End Property
        
        Public ReadOnly Property G23_ReddDetTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG23_ReddDetTOT
            End Get
        End Property
        
        Public ReadOnly Property G24_TotCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG24_TotCompNeg
            End Get
        End Property
        
        Public ReadOnly Property G25_DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG25_Differenza
            End Get
        End Property
        
        Public ReadOnly Property G26_ReddPart_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG26_ReddPart_c3
            End Get
        End Property
        
        Public ReadOnly Property G26_ReddPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG26_ReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property G27_PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG27_PerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property G28_PerditeNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG28_PerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property G28_ReddLordo_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG28_ReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property G29_ErogLib_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG29_ErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property G30_ProvEse_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG30_ProvEse_c2
            End Get
        End Property
        
        Public ReadOnly Property G31_ReddPerd_EncSpPfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG31_ReddPerd_EncSpPf
            End Get
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG32_PerditeComp_c1
            End Get
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG32_PerditeComp_c2
            End Get
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG32_PerditeComp_c3
            End Get
        End Property
        
        Public ReadOnly Property G33_Reddito_ENC_PFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG33_Reddito_ENC_PF
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_CreFondC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_CreEsteroC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_RitC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_EccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_CreAltriC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_AccTrasC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_ImpEstereC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property G34_AV_ImpSostC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG34_AV_ImpSostC1
            End Get
        End Property
        
        Public ReadOnly Property G38_InsusRimanenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG38_InsusRimanenze
            End Get
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG38_RimFinaliArt92
            End Get
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG38_RimFinaliArt93
            End Get
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG38_RimFinaliArt94
            End Get
        End Property
        
        Public ReadOnly Property G41_Art167Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Art167
            End Get
        End Property
        
        Public ReadOnly Property G41_CodIdEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_CodIdEst
            End Get
        End Property
        
        Public ReadOnly Property G41_CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_CodEst
            End Get
        End Property
        
        Public ReadOnly Property G41_Periodo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Periodo5
            End Get
        End Property
        
        Public ReadOnly Property G41_Periodo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Periodo4
            End Get
        End Property
        
        Public ReadOnly Property G41_Periodo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Periodo3
            End Get
        End Property
        
        Public ReadOnly Property G41_Periodo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Periodo2
            End Get
        End Property
        
        Public ReadOnly Property G41_Periodo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_Periodo1
            End Get
        End Property
        
        Public ReadOnly Property G41_PerdNettaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_PerdNetta
            End Get
        End Property
        
        Public ReadOnly Property G41_PerdNettaRicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_PerdNettaRic
            End Get
        End Property
        
        Public ReadOnly Property G41_ReddImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_ReddImp
            End Get
        End Property
        
        Public ReadOnly Property G41_PerdNettaResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_PerdNettaRes
            End Get
        End Property
        
        Public ReadOnly Property G41_PerdNettaResTrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_PerdNettaResTr
            End Get
        End Property
        
        Public ReadOnly Property G41_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcG41_CodFis
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod48
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal48
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod49
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal49
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimCod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property G22_VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcG22_VarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_358Row
            Get
                Return CType(Me.Rows(index),_760_358Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_358DataTable = CType(MyBase.Clone,_760_358DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_358Row() As _760_358Row
            Return CType(Me.NewRow,_760_358Row)
        End Function
        
        Public Sub Remove_760_358Row(ByVal row As _760_358Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_358Row(ByVal row As _760_358Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_358Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_358Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_358Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_760_358Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_358 As _760_358DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_358 = CType(Me.Table,_760_358DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.FLAGColumn), Me.dt760_358.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.FLAGColumn), value, Me.dt760_358.FLAGColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
