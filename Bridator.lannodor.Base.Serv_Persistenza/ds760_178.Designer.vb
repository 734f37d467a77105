Partial Public Class ds760_178
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property S508TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S508SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S508DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508Detraz
            End Get
        End Property
        
        Public ReadOnly Property S508RateAnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S508RataNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508RataN
            End Get
        End Property
        
        Public ReadOnly Property S508ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS508ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S509AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509Anno
            End Get
        End Property
        
        Public ReadOnly Property S509PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509Periodo
            End Get
        End Property
        
        Public ReadOnly Property S509TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S509SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S509DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509Detraz
            End Get
        End Property
        
        Public ReadOnly Property S509RateAnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S509RataNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509RataN
            End Get
        End Property
        
        Public ReadOnly Property S509ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS509ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S510AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510Anno
            End Get
        End Property
        
        Public ReadOnly Property S510PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510Periodo
            End Get
        End Property
        
        Public ReadOnly Property S510TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S510SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S510DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510Detraz
            End Get
        End Property
        
        Public ReadOnly Property S510RateAnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S510RataNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510RataN
            End Get
        End Property
        
        Public ReadOnly Property S510ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS510ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S511AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511Anno
            End Get
        End Property
        
        Public ReadOnly Property S511PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511Periodo
            End Get
        End Property
        
        Public ReadOnly Property S511TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S511SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S511DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511Detraz
            End Get
        End Property
        
        Public ReadOnly Property S511RateAnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S511RataNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511RataN
            End Get
        End Property
        
        Public ReadOnly Property S511ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS511ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S512AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512Anno
            End Get
        End Property
        
        Public ReadOnly Property S512TotSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S512SpesaManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S512DetrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512Detraz
            End Get
        End Property
        
        Public ReadOnly Property S512RateAnnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S512RataNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512RataN
            End Get
        End Property
        
        Public ReadOnly Property S512ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS512ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S129Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS129
            End Get
        End Property
        
        Public ReadOnly Property S142_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS142_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S142_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS142_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S143_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS143_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S143_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS143_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S143_c3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS143_c3Num
            End Get
        End Property
        
        Public ReadOnly Property S143_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS143_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property S143_c5ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS143_c5Imp
            End Get
        End Property
        
        Public ReadOnly Property S144VarCritValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS144VarCritVal
            End Get
        End Property
        
        Public ReadOnly Property S150AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150Anno
            End Get
        End Property
        
        Public ReadOnly Property S150TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150Tipo
            End Get
        End Property
        
        Public ReadOnly Property S150CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150CodFis
            End Get
        End Property
        
        Public ReadOnly Property S150ImpSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150ImpSpesa
            End Get
        End Property
        
        Public ReadOnly Property S150SpesaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150SpesaSost
            End Get
        End Property
        
        Public ReadOnly Property S150DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150Detrazione
            End Get
        End Property
        
        Public ReadOnly Property S150RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150Rata
            End Get
        End Property
        
        Public ReadOnly Property S150ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S150OrdImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS150OrdImm
            End Get
        End Property
        
        Public ReadOnly Property S151AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151Anno
            End Get
        End Property
        
        Public ReadOnly Property S151TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151Tipo
            End Get
        End Property
        
        Public ReadOnly Property S151CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151CodFis
            End Get
        End Property
        
        Public ReadOnly Property S151ImpSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151ImpSpesa
            End Get
        End Property
        
        Public ReadOnly Property S151SpesaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151SpesaSost
            End Get
        End Property
        
        Public ReadOnly Property S151DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151Detrazione
            End Get
        End Property
        
        Public ReadOnly Property S151RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151Rata
            End Get
        End Property
        
        Public ReadOnly Property S151ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S151OrdImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS151OrdImm
            End Get
        End Property
        
        Public ReadOnly Property S152TotDet65Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS152TotDet65
            End Get
        End Property
        
        Public ReadOnly Property S153OrdImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153OrdImm
            End Get
        End Property
        
        Public ReadOnly Property S153CondominioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153Condominio
            End Get
        End Property
        
        Public ReadOnly Property S153CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153CodCom
            End Get
        End Property
        
        Public ReadOnly Property S153TUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153TU
            End Get
        End Property
        
        Public ReadOnly Property S153SezUrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153SezUrb
            End Get
        End Property
        
        Public ReadOnly Property S153FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153Foglio
            End Get
        End Property
        
        Public ReadOnly Property S153Part1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153Part1
            End Get
        End Property
        
        Public ReadOnly Property S153Part2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153Part2
            End Get
        End Property
        
        Public ReadOnly Property S153SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS153Sub
            End Get
        End Property
        
        Public ReadOnly Property S154OrdImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154OrdImm
            End Get
        End Property
        
        Public ReadOnly Property S154CondominioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154Condominio
            End Get
        End Property
        
        Public ReadOnly Property S154CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154CodCom
            End Get
        End Property
        
        Public ReadOnly Property S154TUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154TU
            End Get
        End Property
        
        Public ReadOnly Property S154SezUrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154SezUrb
            End Get
        End Property
        
        Public ReadOnly Property S154FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154Foglio
            End Get
        End Property
        
        Public ReadOnly Property S154Part1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154Part1
            End Get
        End Property
        
        Public ReadOnly Property S154Part2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154Part2
            End Get
        End Property
        
        Public ReadOnly Property S154SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS154Sub
            End Get
        End Property
        
        Public ReadOnly Property S155OrdImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155OrdImm
            End Get
        End Property
        
        Public ReadOnly Property S155CondominioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Condominio
            End Get
        End Property
        
        Public ReadOnly Property S155DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Data
            End Get
        End Property
        
        Public ReadOnly Property S155SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Serie
            End Get
        End Property
        
        Public ReadOnly Property S155NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Numero
            End Get
        End Property
        
        Public ReadOnly Property S155SottonumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Sottonumero
            End Get
        End Property
        
        Public ReadOnly Property S155CodUff_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155CodUff_Acc
            End Get
        End Property
        
        Public ReadOnly Property S155Data_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Data_Acc
            End Get
        End Property
        
        Public ReadOnly Property S155Numero_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155Numero_Acc
            End Get
        End Property
        
        Public ReadOnly Property S155ProFis_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS155ProFis_Acc
            End Get
        End Property
        
        Public ReadOnly Property S160CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160CodFis
            End Get
        End Property
        
        Public ReadOnly Property S160CodIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160CodIdent
            End Get
        End Property
        
        Public ReadOnly Property S160InvDirettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160InvDiretto
            End Get
        End Property
        
        Public ReadOnly Property S160TipoStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160TipoStartUp
            End Get
        End Property
        
        Public ReadOnly Property S160InvestimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160Investimento
            End Get
        End Property
        
        Public ReadOnly Property S160DedDetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS160DedDetra
            End Get
        End Property
        
        Public ReadOnly Property S161CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161CodFis
            End Get
        End Property
        
        Public ReadOnly Property S161CodIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161CodIdent
            End Get
        End Property
        
        Public ReadOnly Property S161InvDirettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161InvDiretto
            End Get
        End Property
        
        Public ReadOnly Property S161TipoStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161TipoStartUp
            End Get
        End Property
        
        Public ReadOnly Property S161InvestimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161Investimento
            End Get
        End Property
        
        Public ReadOnly Property S161DedDetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS161DedDetra
            End Get
        End Property
        
        Public ReadOnly Property S162CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162CodFis
            End Get
        End Property
        
        Public ReadOnly Property S162CodIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162CodIdent
            End Get
        End Property
        
        Public ReadOnly Property S162InvDirettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162InvDiretto
            End Get
        End Property
        
        Public ReadOnly Property S162TipoStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162TipoStartUp
            End Get
        End Property
        
        Public ReadOnly Property S162InvestimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162Investimento
            End Get
        End Property
        
        Public ReadOnly Property S162DedDetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS162DedDetra
            End Get
        End Property
        
        Public ReadOnly Property S163CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS163CodFis
            End Get
        End Property
        
        Public ReadOnly Property S163EccedenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS163Eccedenza
            End Get
        End Property
        
        Public ReadOnly Property S164TotDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS164TotDed
            End Get
        End Property
        
        Public ReadOnly Property S165CasiPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS165CasiPart
            End Get
        End Property
        
        Public ReadOnly Property S165TerzoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS165TerzoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S165SecPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS165SecPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S165PrimoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS165PrimoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S166IIPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS166IIPer
            End Get
        End Property
        
        Public ReadOnly Property S166IPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS166IPer
            End Get
        End Property
        
        Public ReadOnly Property S166Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS166
            End Get
        End Property
        
        Public ReadOnly Property S167TerzoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS167TerzoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S167SecPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS167SecPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S167PrimoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS167PrimoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S168IIPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS168IIPer
            End Get
        End Property
        
        Public ReadOnly Property S168IPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS168IPer
            End Get
        End Property
        
        Public ReadOnly Property S168Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS168
            End Get
        End Property
        
        Public ReadOnly Property S171CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS171CodFis
            End Get
        End Property
        
        Public ReadOnly Property S171DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS171Detrazione
            End Get
        End Property
        
        Public ReadOnly Property S172CasiPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS172CasiPart
            End Get
        End Property
        
        Public ReadOnly Property S172TerzoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS172TerzoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S172SecPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS172SecPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S172PrimoPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS172PrimoPerPrec
            End Get
        End Property
        
        Public ReadOnly Property S173IIPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS173IIPer
            End Get
        End Property
        
        Public ReadOnly Property S173IPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS173IPer
            End Get
        End Property
        
        Public ReadOnly Property S173Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS173
            End Get
        End Property
        
        Public ReadOnly Property S174DiCui_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174DiCui_c1
            End Get
        End Property
        
        Public ReadOnly Property S174_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174_c2
            End Get
        End Property
        
        Public ReadOnly Property S174_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174_c3
            End Get
        End Property
        
        Public ReadOnly Property S174_c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174_c4
            End Get
        End Property
        
        Public ReadOnly Property S174_c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174_c5
            End Get
        End Property
        
        Public ReadOnly Property S174_c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS174_c6
            End Get
        End Property
        
        Public ReadOnly Property S175_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS175_c1
            End Get
        End Property
        
        Public ReadOnly Property S175_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS175_c2
            End Get
        End Property
        
        Public ReadOnly Property S175_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS175_c3
            End Get
        End Property
        
        Public ReadOnly Property S180CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S180PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180PerImp
            End Get
        End Property
        
        Public ReadOnly Property S180DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180Dip
            End Get
        End Property
        
        Public ReadOnly Property S180ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S180ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S180CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180CodFis
            End Get
        End Property
        
        Public ReadOnly Property S180AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S180AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S180DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS180Differenza
            End Get
        End Property
        
        Public ReadOnly Property S181CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S181PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181PerImp
            End Get
        End Property
        
        Public ReadOnly Property S181DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181Dip
            End Get
        End Property
        
        Public ReadOnly Property S181ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S181ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S181CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181CodFis
            End Get
        End Property
        
        Public ReadOnly Property S181AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S181AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S181DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS181Differenza
            End Get
        End Property
        
        Public ReadOnly Property S182CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S182PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182PerImp
            End Get
        End Property
        
        Public ReadOnly Property S182DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182Dip
            End Get
        End Property
        
        Public ReadOnly Property S182ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S182ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S182CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182CodFis
            End Get
        End Property
        
        Public ReadOnly Property S182AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S182AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S182DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS182Differenza
            End Get
        End Property
        
        Public ReadOnly Property S183CodZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183CodZFU
            End Get
        End Property
        
        Public ReadOnly Property S183PerImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183PerImp
            End Get
        End Property
        
        Public ReadOnly Property S183DipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183Dip
            End Get
        End Property
        
        Public ReadOnly Property S183ReddZFUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183ReddZFU
            End Get
        End Property
        
        Public ReadOnly Property S183ReddFruitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183ReddFruito
            End Get
        End Property
        
        Public ReadOnly Property S183CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183CodFis
            End Get
        End Property
        
        Public ReadOnly Property S183AmmAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183AmmAgev
            End Get
        End Property
        
        Public ReadOnly Property S183AmmUtAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183AmmUtAcc
            End Get
        End Property
        
        Public ReadOnly Property S183DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS183Differenza
            End Get
        End Property
        
        Public ReadOnly Property S184ReddEsRF_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184ReddEsRF_Z
            End Get
        End Property
        
        Public ReadOnly Property S184ReddEsRG_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184ReddEsRG_Z
            End Get
        End Property
        
        Public ReadOnly Property S184ReddEsRH_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184ReddEsRH_Z
            End Get
        End Property
        
        Public ReadOnly Property S184ReddEsFruito_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184ReddEsFruito_Z
            End Get
        End Property
        
        Public ReadOnly Property S184TotAgev_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184TotAgev_Z
            End Get
        End Property
        
        Public ReadOnly Property S184PerdRF_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184PerdRF_Z
            End Get
        End Property
        
        Public ReadOnly Property S184PerdRG_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184PerdRG_Z
            End Get
        End Property
        
        Public ReadOnly Property S184PerdRHOrd_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS184PerdRHOrd_Z
            End Get
        End Property
        
        Public ReadOnly Property S251c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c1
            End Get
        End Property
        
        Public ReadOnly Property S251c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c2
            End Get
        End Property
        
        Public ReadOnly Property S251c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c3
            End Get
        End Property
        
        Public ReadOnly Property S251c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c4
            End Get
        End Property
        
        Public ReadOnly Property S251c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c5
            End Get
        End Property
        
        Public ReadOnly Property S252c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS252c1
            End Get
        End Property
        
        Public ReadOnly Property S252c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS252c2
            End Get
        End Property
        
        Public ReadOnly Property S253c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c1
            End Get
        End Property
        
        Public ReadOnly Property S253c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c2
            End Get
        End Property
        
        Public ReadOnly Property S253c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c3
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property S254c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS254c1
            End Get
        End Property
        
        Public ReadOnly Property S254c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS254c2
            End Get
        End Property
        
        Public ReadOnly Property S269Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS269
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
        
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller11
            End Get
        End Property
        
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller12
            End Get
        End Property
        
        Public ReadOnly Property S290PerPrec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS290PerPrec4
            End Get
        End Property
        
        Public ReadOnly Property S290PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS290PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S290PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS290PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S290PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS290PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S290PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS290PerPres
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
        
        Public ReadOnly Property S291PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S291PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPres
            End Get
        End Property
        
        Public ReadOnly Property S292PerPrec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS292PerPrec4
            End Get
        End Property
        
        Public ReadOnly Property S292PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS292PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S292PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS292PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S292PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS292PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S293PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPres
            End Get
        End Property
        
        Public ReadOnly Property S401CodAiutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodAiuto
            End Get
        End Property
        
        Public ReadOnly Property S401QuadroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Quadro
            End Get
        End Property
        
        Public ReadOnly Property S401TipoNormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401TipoNorma
            End Get
        End Property
        
        Public ReadOnly Property S401AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Anno
            End Get
        End Property
        
        Public ReadOnly Property S401NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Numero
            End Get
        End Property
        
        Public ReadOnly Property S401ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Articolo
            End Get
        End Property
        
        Public ReadOnly Property S401EstensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Estensione
            End Get
        End Property
        
        Public ReadOnly Property S401Comma_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Comma_Num
            End Get
        End Property
        
        Public ReadOnly Property S401Comma_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Comma_Est
            End Get
        End Property
        
        Public ReadOnly Property S401Comma_LetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Comma_Let
            End Get
        End Property
        
        Public ReadOnly Property S401CodCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodCar
            End Get
        End Property
        
        Public ReadOnly Property S401CodForGiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodForGiu
            End Get
        End Property
        
        Public ReadOnly Property S401DimImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401DimImpresa
            End Get
        End Property
        
        Public ReadOnly Property S401CodAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodAtt
            End Get
        End Property
        
        Public ReadOnly Property S401SettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Settore
            End Get
        End Property
        
        Public ReadOnly Property S401TipoSIEGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401TipoSIEG
            End Get
        End Property
        
        Public ReadOnly Property S401ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401Importo
            End Get
        End Property
        
        Public ReadOnly Property S401DataIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401DataIni
            End Get
        End Property
        
        Public ReadOnly Property S401DataFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401DataFin
            End Get
        End Property
        
        Public ReadOnly Property S401CodRegProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodRegProg
            End Get
        End Property
        
        Public ReadOnly Property S401CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CodCom
            End Get
        End Property
        
        Public ReadOnly Property S401TipologiaCostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401TipologiaCosti
            End Get
        End Property
        
        Public ReadOnly Property S401CostiAgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401CostiAgev
            End Get
        End Property
        
        Public ReadOnly Property S401IntAiutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401IntAiuto
            End Get
        End Property
        
        Public ReadOnly Property S401ImpAiutoSpetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS401ImpAiutoSpet
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva1
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva2
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva3
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva4
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva5
            End Get
        End Property
        
        Public ReadOnly Property S402ParIva6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS402ParIva6
            End Get
        End Property
        
        Public ReadOnly Property S410CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS410Codice
            End Get
        End Property
        
        Public ReadOnly Property S410ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS410Importo
            End Get
        End Property
        
        Public ReadOnly Property S411c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS411c1
            End Get
        End Property
        
        Public ReadOnly Property S411c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS411c2
            End Get
        End Property
        
        Public ReadOnly Property S411c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS411c3
            End Get
        End Property
        
        Public ReadOnly Property S420AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420Anno
            End Get
        End Property
        
        Public ReadOnly Property S420TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420Tipo
            End Get
        End Property
        
        Public ReadOnly Property S420SpesaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420SpesaSost
            End Get
        End Property
        
        Public ReadOnly Property S420DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420Detrazione
            End Get
        End Property
        
        Public ReadOnly Property S420NumRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420NumRata
            End Get
        End Property
        
        Public ReadOnly Property S420ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS420ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S421AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421Anno
            End Get
        End Property
        
        Public ReadOnly Property S421TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421Tipo
            End Get
        End Property
        
        Public ReadOnly Property S421SpesaSostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421SpesaSost
            End Get
        End Property
        
        Public ReadOnly Property S421CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421CodFis
            End Get
        End Property
        
        Public ReadOnly Property S421DetrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421Detrazione
            End Get
        End Property
        
        Public ReadOnly Property S421NumRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421NumRata
            End Get
        End Property
        
        Public ReadOnly Property S421ImpRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS421ImpRata
            End Get
        End Property
    End Class
    
End Class
