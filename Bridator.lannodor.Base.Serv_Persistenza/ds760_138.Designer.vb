Partial Public Class ds760_138
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_138DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Inizializzazione "
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(String))
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String))
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String))
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String))
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String))
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String))
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String))
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short))
            Me.Columns.Add(Me.dcCalcolo)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(Short))
            Me.Columns.Add(Me.dcProvenienza)

            Me.dcS500Anno = New DataColumn("S500Anno", GetType(String))
            Me.dcS500Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS500Anno)

            Me.dcS500Periodo = New DataColumn("S500Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS500Periodo)

            Me.dcS500TotSpesa = New DataColumn("S500TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS500TotSpesa)

            Me.dcS500SpesaMan = New DataColumn("S500SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS500SpesaMan)

            Me.dcS500Perc = New DataColumn("S500Perc", GetType(Short))
            Me.Columns.Add(Me.dcS500Perc)

            Me.dcS500Detraz = New DataColumn("S500Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS500Detraz)

            Me.dcS500RateAnn = New DataColumn("S500RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS500RateAnn)

            Me.dcS500RataN = New DataColumn("S500RataN", GetType(Short))
            Me.Columns.Add(Me.dcS500RataN)

            Me.dcS500ImpRata = New DataColumn("S500ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS500ImpRata)

            Me.dcS501Anno = New DataColumn("S501Anno", GetType(String))
            Me.dcS501Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS501Anno)

            Me.dcS501Periodo = New DataColumn("S501Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS501Periodo)

            Me.dcS501TotSpesa = New DataColumn("S501TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS501TotSpesa)

            Me.dcS501SpesaMan = New DataColumn("S501SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS501SpesaMan)

            Me.dcS501Perc = New DataColumn("S501Perc", GetType(Short))
            Me.Columns.Add(Me.dcS501Perc)

            Me.dcS501Detraz = New DataColumn("S501Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS501Detraz)

            Me.dcS501RateAnn = New DataColumn("S501RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS501RateAnn)

            Me.dcS501RataN = New DataColumn("S501RataN", GetType(Short))
            Me.Columns.Add(Me.dcS501RataN)

            Me.dcS501ImpRata = New DataColumn("S501ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS501ImpRata)

            Me.dcS502Anno = New DataColumn("S502Anno", GetType(String))
            Me.dcS502Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS502Anno)

            Me.dcS502Periodo = New DataColumn("S502Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS502Periodo)

            Me.dcS502TotSpesa = New DataColumn("S502TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS502TotSpesa)

            Me.dcS502SpesaMan = New DataColumn("S502SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS502SpesaMan)

            Me.dcS502Perc = New DataColumn("S502Perc", GetType(Short))
            Me.Columns.Add(Me.dcS502Perc)

            Me.dcS502Detraz = New DataColumn("S502Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS502Detraz)

            Me.dcS502RateAnn = New DataColumn("S502RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS502RateAnn)

            Me.dcS502RataN = New DataColumn("S502RataN", GetType(Short))
            Me.Columns.Add(Me.dcS502RataN)

            Me.dcS502ImpRata = New DataColumn("S502ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS502ImpRata)

            Me.dcS503Anno = New DataColumn("S503Anno", GetType(String))
            Me.dcS503Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS503Anno)

            Me.dcS503Periodo = New DataColumn("S503Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS503Periodo)

            Me.dcS503TotSpesa = New DataColumn("S503TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS503TotSpesa)

            Me.dcS503SpesaMan = New DataColumn("S503SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS503SpesaMan)

            Me.dcS503Perc = New DataColumn("S503Perc", GetType(Short))
            Me.Columns.Add(Me.dcS503Perc)

            Me.dcS503Detraz = New DataColumn("S503Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS503Detraz)

            Me.dcS503RateAnn = New DataColumn("S503RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS503RateAnn)

            Me.dcS503RataN = New DataColumn("S503RataN", GetType(Short))
            Me.Columns.Add(Me.dcS503RataN)

            Me.dcS503ImpRata = New DataColumn("S503ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS503ImpRata)

            Me.dcS504Anno = New DataColumn("S504Anno", GetType(String))
            Me.dcS504Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS504Anno)

            Me.dcS504Periodo = New DataColumn("S504Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS504Periodo)

            Me.dcS504TotSpesa = New DataColumn("S504TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS504TotSpesa)

            Me.dcS504SpesaMan = New DataColumn("S504SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS504SpesaMan)

            Me.dcS504Perc = New DataColumn("S504Perc", GetType(Short))
            Me.Columns.Add(Me.dcS504Perc)

            Me.dcS504Detraz = New DataColumn("S504Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS504Detraz)

            Me.dcS504RateAnn = New DataColumn("S504RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS504RateAnn)

            Me.dcS504RataN = New DataColumn("S504RataN", GetType(Short))
            Me.Columns.Add(Me.dcS504RataN)

            Me.dcS504ImpRata = New DataColumn("S504ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS504ImpRata)

            Me.dcS505Anno = New DataColumn("S505Anno", GetType(String))
            Me.dcS505Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS505Anno)

            Me.dcS505Periodo = New DataColumn("S505Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS505Periodo)

            Me.dcS505TotSpesa = New DataColumn("S505TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS505TotSpesa)

            Me.dcS505SpesaMan = New DataColumn("S505SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS505SpesaMan)

            Me.dcS505Perc = New DataColumn("S505Perc", GetType(Short))
            Me.Columns.Add(Me.dcS505Perc)

            Me.dcS505Detraz = New DataColumn("S505Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS505Detraz)

            Me.dcS505RateAnn = New DataColumn("S505RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS505RateAnn)

            Me.dcS505RataN = New DataColumn("S505RataN", GetType(Short))
            Me.Columns.Add(Me.dcS505RataN)

            Me.dcS505ImpRata = New DataColumn("S505ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS505ImpRata)

            Me.dcS506Anno = New DataColumn("S506Anno", GetType(String))
            Me.dcS506Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS506Anno)

            Me.dcS506Periodo = New DataColumn("S506Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS506Periodo)

            Me.dcS506TotSpesa = New DataColumn("S506TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS506TotSpesa)

            Me.dcS506SpesaMan = New DataColumn("S506SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS506SpesaMan)

            Me.dcS506Perc = New DataColumn("S506Perc", GetType(Short))
            Me.Columns.Add(Me.dcS506Perc)

            Me.dcS506Detraz = New DataColumn("S506Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS506Detraz)

            Me.dcS506RateAnn = New DataColumn("S506RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS506RateAnn)

            Me.dcS506RataN = New DataColumn("S506RataN", GetType(Short))
            Me.Columns.Add(Me.dcS506RataN)

            Me.dcS506ImpRata = New DataColumn("S506ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS506ImpRata)

            Me.dcS507Anno = New DataColumn("S507Anno", GetType(String))
            Me.dcS507Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS507Anno)

            Me.dcS507Periodo = New DataColumn("S507Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS507Periodo)

            Me.dcS507TotSpesa = New DataColumn("S507TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS507TotSpesa)

            Me.dcS507SpesaMan = New DataColumn("S507SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS507SpesaMan)

            Me.dcS507Perc = New DataColumn("S507Perc", GetType(Short))
            Me.Columns.Add(Me.dcS507Perc)

            Me.dcS507Detraz = New DataColumn("S507Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS507Detraz)

            Me.dcS507RateAnn = New DataColumn("S507RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS507RateAnn)

            Me.dcS507RataN = New DataColumn("S507RataN", GetType(Short))
            Me.Columns.Add(Me.dcS507RataN)

            Me.dcS507ImpRata = New DataColumn("S507ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS507ImpRata)

            Me.dcS508Anno = New DataColumn("S508Anno", GetType(String))
            Me.dcS508Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS508Anno)

            Me.dcS508Periodo = New DataColumn("S508Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS508Periodo)

            Me.dcS508TotSpesa = New DataColumn("S508TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS508TotSpesa)

            Me.dcS508SpesaMan = New DataColumn("S508SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS508SpesaMan)

            Me.dcS508Perc = New DataColumn("S508Perc", GetType(Short))
            Me.Columns.Add(Me.dcS508Perc)

            Me.dcS508Detraz = New DataColumn("S508Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS508Detraz)

            Me.dcS508RateAnn = New DataColumn("S508RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS508RateAnn)

            Me.dcS508RataN = New DataColumn("S508RataN", GetType(Short))
            Me.Columns.Add(Me.dcS508RataN)

            Me.dcS508ImpRata = New DataColumn("S508ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS508ImpRata)

            Me.dcS509Anno = New DataColumn("S509Anno", GetType(String))
            Me.dcS509Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS509Anno)

            Me.dcS509Periodo = New DataColumn("S509Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS509Periodo)

            Me.dcS509TotSpesa = New DataColumn("S509TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS509TotSpesa)

            Me.dcS509SpesaMan = New DataColumn("S509SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS509SpesaMan)

            Me.dcS509Detraz = New DataColumn("S509Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS509Detraz)

            Me.dcS509RateAnn = New DataColumn("S509RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS509RateAnn)

            Me.dcS509RataN = New DataColumn("S509RataN", GetType(Short))
            Me.Columns.Add(Me.dcS509RataN)

            Me.dcS509ImpRata = New DataColumn("S509ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS509ImpRata)

            Me.dcS510Anno = New DataColumn("S510Anno", GetType(String))
            Me.dcS510Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS510Anno)

            Me.dcS510Periodo = New DataColumn("S510Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS510Periodo)

            Me.dcS510TotSpesa = New DataColumn("S510TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS510TotSpesa)

            Me.dcS510SpesaMan = New DataColumn("S510SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS510SpesaMan)

            Me.dcS510Detraz = New DataColumn("S510Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS510Detraz)

            Me.dcS510RateAnn = New DataColumn("S510RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS510RateAnn)

            Me.dcS510RataN = New DataColumn("S510RataN", GetType(Short))
            Me.Columns.Add(Me.dcS510RataN)

            Me.dcS510ImpRata = New DataColumn("S510ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS510ImpRata)

            Me.dcS511Anno = New DataColumn("S511Anno", GetType(String))
            Me.dcS511Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS511Anno)

            Me.dcS511Periodo = New DataColumn("S511Periodo", GetType(Short))
            Me.Columns.Add(Me.dcS511Periodo)

            Me.dcS511TotSpesa = New DataColumn("S511TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS511TotSpesa)

            Me.dcS511SpesaMan = New DataColumn("S511SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS511SpesaMan)

            Me.dcS511Detraz = New DataColumn("S511Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS511Detraz)

            Me.dcS511RateAnn = New DataColumn("S511RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS511RateAnn)

            Me.dcS511RataN = New DataColumn("S511RataN", GetType(Short))
            Me.Columns.Add(Me.dcS511RataN)

            Me.dcS511ImpRata = New DataColumn("S511ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS511ImpRata)

            Me.dcS512Anno = New DataColumn("S512Anno", GetType(String))
            Me.dcS512Anno.MaxLength = 4
            Me.Columns.Add(Me.dcS512Anno)

            Me.dcS512TotSpesa = New DataColumn("S512TotSpesa", GetType(Long))
            Me.Columns.Add(Me.dcS512TotSpesa)

            Me.dcS512SpesaMan = New DataColumn("S512SpesaMan", GetType(Long))
            Me.Columns.Add(Me.dcS512SpesaMan)

            Me.dcS512Detraz = New DataColumn("S512Detraz", GetType(Long))
            Me.Columns.Add(Me.dcS512Detraz)

            Me.dcS512RateAnn = New DataColumn("S512RateAnn", GetType(Short))
            Me.Columns.Add(Me.dcS512RateAnn)

            Me.dcS512RataN = New DataColumn("S512RataN", GetType(Short))
            Me.Columns.Add(Me.dcS512RataN)

            Me.dcS512ImpRata = New DataColumn("S512ImpRata", GetType(Long))
            Me.Columns.Add(Me.dcS512ImpRata)

            Me.dcS508_2A = New DataColumn("S508_2A", GetType(String))
            Me.dcS508_2A.MaxLength = 1
            Me.Columns.Add(Me.dcS508_2A)

            Me.dcS501NoConvRate = New DataColumn("S501NoConvRate", GetType(String))
            Me.dcS501NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS501NoConvRate)

            Me.dcS502NoConvRate = New DataColumn("S502NoConvRate", GetType(String))
            Me.dcS502NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS502NoConvRate)

            Me.dcS503NoConvRate = New DataColumn("S503NoConvRate", GetType(String))
            Me.dcS503NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS503NoConvRate)

            Me.dcS504NoConvRate = New DataColumn("S504NoConvRate", GetType(String))
            Me.dcS504NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS504NoConvRate)

            Me.dcS505NoConvRate = New DataColumn("S505NoConvRate", GetType(String))
            Me.dcS505NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS505NoConvRate)

            Me.dcS506NoConvRate = New DataColumn("S506NoConvRate", GetType(String))
            Me.dcS506NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS506NoConvRate)

            Me.dcS507NoConvRate = New DataColumn("S507NoConvRate", GetType(String))
            Me.dcS507NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS507NoConvRate)

            Me.dcS508NoConvRate = New DataColumn("S508NoConvRate", GetType(String))
            Me.dcS508NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS508NoConvRate)

            Me.dcS509NoConvRate = New DataColumn("S509NoConvRate", GetType(String))
            Me.dcS509NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS509NoConvRate)

            Me.dcS510NoConvRate = New DataColumn("S510NoConvRate", GetType(String))
            Me.dcS510NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS510NoConvRate)

            Me.dcS511NoConvRate = New DataColumn("S511NoConvRate", GetType(String))
            Me.dcS511NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS511NoConvRate)

            Me.dcS512NoConvRate = New DataColumn("S512NoConvRate", GetType(String))
            Me.dcS512NoConvRate.MaxLength = 1
            Me.Columns.Add(Me.dcS512NoConvRate)

            Me.dcS509Aliquota = New DataColumn("S509Aliquota", GetType(Short))
            Me.Columns.Add(Me.dcS509Aliquota)

            Me.dcS510Aliquota = New DataColumn("S510Aliquota", GetType(Short))
            Me.Columns.Add(Me.dcS510Aliquota)

            Me.dcS511Aliquota = New DataColumn("S511Aliquota", GetType(Short))
            Me.Columns.Add(Me.dcS511Aliquota)

            Me.dcS512Aliquota = New DataColumn("S512Aliquota", GetType(Short))
            Me.Columns.Add(Me.dcS512Aliquota)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String))
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer))
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer))
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            'Constraint di tipo PRIMARY KEY
            Me.Constraints.Add(New UniqueConstraint("Uqc760_138", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#End Region

#Region " Colonne "
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property S500AnnoColumn() As DataColumn
            Get
                Return Me.dcS500Anno
            End Get
        End Property

        Public ReadOnly Property S500PeriodoColumn() As DataColumn
            Get
                Return Me.dcS500Periodo
            End Get
        End Property

        Public ReadOnly Property S500TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS500TotSpesa
            End Get
        End Property

        Public ReadOnly Property S500SpesaManColumn() As DataColumn
            Get
                Return Me.dcS500SpesaMan
            End Get
        End Property

        Public ReadOnly Property S500PercColumn() As DataColumn
            Get
                Return Me.dcS500Perc
            End Get
        End Property

        Public ReadOnly Property S500DetrazColumn() As DataColumn
            Get
                Return Me.dcS500Detraz
            End Get
        End Property

        Public ReadOnly Property S500RateAnnColumn() As DataColumn
            Get
                Return Me.dcS500RateAnn
            End Get
        End Property

        Public ReadOnly Property S500RataNColumn() As DataColumn
            Get
                Return Me.dcS500RataN
            End Get
        End Property

        Public ReadOnly Property S500ImpRataColumn() As DataColumn
            Get
                Return Me.dcS500ImpRata
            End Get
        End Property

        Public ReadOnly Property S501AnnoColumn() As DataColumn
            Get
                Return Me.dcS501Anno
            End Get
        End Property

        Public ReadOnly Property S501PeriodoColumn() As DataColumn
            Get
                Return Me.dcS501Periodo
            End Get
        End Property

        Public ReadOnly Property S501TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS501TotSpesa
            End Get
        End Property

        Public ReadOnly Property S501SpesaManColumn() As DataColumn
            Get
                Return Me.dcS501SpesaMan
            End Get
        End Property

        Public ReadOnly Property S501PercColumn() As DataColumn
            Get
                Return Me.dcS501Perc
            End Get
        End Property

        Public ReadOnly Property S501DetrazColumn() As DataColumn
            Get
                Return Me.dcS501Detraz
            End Get
        End Property

        Public ReadOnly Property S501RateAnnColumn() As DataColumn
            Get
                Return Me.dcS501RateAnn
            End Get
        End Property

        Public ReadOnly Property S501RataNColumn() As DataColumn
            Get
                Return Me.dcS501RataN
            End Get
        End Property

        Public ReadOnly Property S501ImpRataColumn() As DataColumn
            Get
                Return Me.dcS501ImpRata
            End Get
        End Property

        Public ReadOnly Property S502AnnoColumn() As DataColumn
            Get
                Return Me.dcS502Anno
            End Get
        End Property

        Public ReadOnly Property S502PeriodoColumn() As DataColumn
            Get
                Return Me.dcS502Periodo
            End Get
        End Property

#End Region

    End Class
End Class
