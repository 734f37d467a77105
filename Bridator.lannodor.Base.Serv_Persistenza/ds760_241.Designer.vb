Partial Public Class ds760_241
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_241DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_CN = New System.Data.DataColumn("Calc_CN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_CN)
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            Me.dcCN1ReddMin = New System.Data.DataColumn("CN1ReddMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN1ReddMin)
            Me.dcCN1 = New System.Data.DataColumn("CN1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN1)
            Me.dcCN2 = New System.Data.DataColumn("CN2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN2)
            Me.dcCN3DaCS71 = New System.Data.DataColumn("CN3DaCS71", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3DaCS71)
            Me.dcCN3DaCS = New System.Data.DataColumn("CN3DaCS", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3DaCS)
            Me.dcCN3DaRSPiena = New System.Data.DataColumn("CN3DaRSPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3DaRSPiena)
            Me.dcCN3_Flag = New System.Data.DataColumn("CN3_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3_Flag)
            Me.dcCN3c1 = New System.Data.DataColumn("CN3c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c1)
            Me.dcCN3c2 = New System.Data.DataColumn("CN3c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c2)
            Me.dcCN3c3 = New System.Data.DataColumn("CN3c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c3)
            Me.dcCN4c1 = New System.Data.DataColumn("CN4c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c1)
            Me.dcCN4c2 = New System.Data.DataColumn("CN4c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c2)
            Me.dcCN4c3 = New System.Data.DataColumn("CN4c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c3)
            Me.dcCN4c4 = New System.Data.DataColumn("CN4c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c4)
            Me.dcCN5DaCS71 = New System.Data.DataColumn("CN5DaCS71", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN5DaCS71)
            Me.dcCN5 = New System.Data.DataColumn("CN5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN5)
            Me.dcCN6DaCS22 = New System.Data.DataColumn("CN6DaCS22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaCS22)
            Me.dcCN6DaNX87c3 = New System.Data.DataColumn("CN6DaNX87c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaNX87c3)
            Me.dcCN6RispEn = New System.Data.DataColumn("CN6RispEn", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6RispEn)
            Me.dcCN6DaNX = New System.Data.DataColumn("CN6DaNX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaNX)
            Me.dcCN6DaMX = New System.Data.DataColumn("CN6DaMX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMX)
            Me.dcCN6DaMXDiCuiEr = New System.Data.DataColumn("CN6DaMXDiCuiEr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMXDiCuiEr)
            Me.dcCN6DaMX25c2 = New System.Data.DataColumn("CN6DaMX25c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMX25c2)
            Me.dcCN6 = New System.Data.DataColumn("CN6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6)
            Me.dcCN7 = New System.Data.DataColumn("CN7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN7)
            Me.dcCN8 = New System.Data.DataColumn("CN8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN8)
            Me.dcCN9 = New System.Data.DataColumn("CN9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN9)
            Me.dcCN10Abruzzo = New System.Data.DataColumn("CN10Abruzzo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10Abruzzo)
            Me.dcCN10 = New System.Data.DataColumn("CN10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10)
            Me.dcCN11 = New System.Data.DataColumn("CN11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN11)
            Me.dcCN12 = New System.Data.DataColumn("CN12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN12)
            Me.dcCN13 = New System.Data.DataColumn("CN13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN13)
            Me.dcCN14_Rip = New System.Data.DataColumn("CN14_Rip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN14_Rip)
            Me.dcCN14 = New System.Data.DataColumn("CN14", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN14)
            Me.dcCN15Old = New System.Data.DataColumn("CN15Old", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN15Old)
            Me.dcCN15Rip = New System.Data.DataColumn("CN15Rip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN15Rip)
            Me.dcCN15DaNI = New System.Data.DataColumn("CN15DaNI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN15DaNI)
            Me.dcCN15 = New System.Data.DataColumn("CN15", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN15)
            Me.dcCN16 = New System.Data.DataColumn("CN16", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN16)
            Me.dcCN17_NX55c3 = New System.Data.DataColumn("CN17_NX55c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17_NX55c3)
            Me.dcCN17_NX62c1 = New System.Data.DataColumn("CN17_NX62c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17_NX62c1)
            Me.dcCN17_NX62c2 = New System.Data.DataColumn("CN17_NX62c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17_NX62c2)
            Me.dcCN17_NX62c3 = New System.Data.DataColumn("CN17_NX62c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17_NX62c3)
            Me.dcCN17DaNI = New System.Data.DataColumn("CN17DaNI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17DaNI)
            Me.dcCN17daCS = New System.Data.DataColumn("CN17daCS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17daCS)
            Me.dcCN17EccUti = New System.Data.DataColumn("CN17EccUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17EccUti)
            Me.dcCN17AccVers = New System.Data.DataColumn("CN17AccVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17AccVers)
            Me.dcCN17RecImp = New System.Data.DataColumn("CN17RecImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17RecImp)
            Me.dcCN17CreRiv = New System.Data.DataColumn("CN17CreRiv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17CreRiv)
            Me.dcCN17 = New System.Data.DataColumn("CN17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN17)
            Me.dcCN18ImpRat = New System.Data.DataColumn("CN18ImpRat", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN18ImpRat)
            Me.dcCN18EccUti = New System.Data.DataColumn("CN18EccUti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN18EccUti)
            Me.dcCN18 = New System.Data.DataColumn("CN18", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN18)
            Me.dcCN19 = New System.Data.DataColumn("CN19", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN19)
            Me.dcCN20 = New System.Data.DataColumn("CN20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN20)
            Me.dcCN21 = New System.Data.DataColumn("CN21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN21)
            Me.dcCN22 = New System.Data.DataColumn("CN22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN22)
            Me.dcCN23CreRiv = New System.Data.DataColumn("CN23CreRiv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN23CreRiv)
            Me.dcCN23 = New System.Data.DataColumn("CN23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN23)
            Me.dcCN24CreDis = New System.Data.DataColumn("CN24CreDis", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24CreDis)
            Me.dcCN24Rimb = New System.Data.DataColumn("CN24Rimb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24Rimb)
            Me.dcCN24Comp = New System.Data.DataColumn("CN24Comp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24Comp)
            Me.dcCN24Acc = New System.Data.DataColumn("CN24Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24Acc)
            Me.dcCN24_flag = New System.Data.DataColumn("CN24_flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24_flag)
            Me.dcCN24F24 = New System.Data.DataColumn("CN24F24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN24F24)
            Me.dcS113c13 = New System.Data.DataColumn("S113c13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113c13)
            Me.dcCS34PlusvRate = New System.Data.DataColumn("CS34PlusvRate", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34PlusvRate)
            Me.dcCS34ImpRate = New System.Data.DataColumn("CS34ImpRate", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34ImpRate)
            Me.dcCS34Rata = New System.Data.DataColumn("CS34Rata", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34Rata)
            Me.dcCS34IIRata = New System.Data.DataColumn("CS34IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIRata)
            Me.dcCS34IIRataInt = New System.Data.DataColumn("CS34IIRataInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIRataInt)
            Me.dcCS34IIRataTot = New System.Data.DataColumn("CS34IIRataTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIRataTot)
            Me.dcCS34IIIRata = New System.Data.DataColumn("CS34IIIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIIRata)
            Me.dcCS34IIIRataInt = New System.Data.DataColumn("CS34IIIRataInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIIRataInt)
            Me.dcCS34IIIRataTot = New System.Data.DataColumn("CS34IIIRataTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IIIRataTot)
            Me.dcCS34IVRata = New System.Data.DataColumn("CS34IVRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IVRata)
            Me.dcCS34IVRataInt = New System.Data.DataColumn("CS34IVRataInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IVRataInt)
            Me.dcCS34IVRataTot = New System.Data.DataColumn("CS34IVRataTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34IVRataTot)
            Me.dcCS34VRata = New System.Data.DataColumn("CS34VRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34VRata)
            Me.dcCS34VRataInt = New System.Data.DataColumn("CS34VRataInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34VRataInt)
            Me.dcCS34VRataTot = New System.Data.DataColumn("CS34VRataTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCS34VRataTot)
            Me.dcCalc_Ires = New System.Data.DataColumn("Calc_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_Ires)
            Me.dcCN1ReddMin_Ires = New System.Data.DataColumn("CN1ReddMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN1ReddMin_Ires)
            Me.dcCN1_Ires = New System.Data.DataColumn("CN1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN1_Ires)
            Me.dcCN2_Ires = New System.Data.DataColumn("CN2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN2_Ires)
            Me.dcCN3DaCS_Ires = New System.Data.DataColumn("CN3DaCS_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3DaCS_Ires)
            Me.dcCN3DaRSPiena_Ires = New System.Data.DataColumn("CN3DaRSPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3DaRSPiena_Ires)
            Me.dcCN3_Flag_Ires = New System.Data.DataColumn("CN3_Flag_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3_Flag_Ires)
            Me.dcCN3c1_Ires = New System.Data.DataColumn("CN3c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c1_Ires)
            Me.dcCN3c2_Ires = New System.Data.DataColumn("CN3c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c2_Ires)
            Me.dcCN3c3_Ires = New System.Data.DataColumn("CN3c3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN3c3_Ires)
            Me.dcCN4c1_Ires = New System.Data.DataColumn("CN4c1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c1_Ires)
            Me.dcCN4c2_Ires = New System.Data.DataColumn("CN4c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c2_Ires)
            Me.dcCN4c3_Ires = New System.Data.DataColumn("CN4c3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c3_Ires)
            Me.dcCN4c4_Ires = New System.Data.DataColumn("CN4c4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN4c4_Ires)
            Me.dcCN5_Ires = New System.Data.DataColumn("CN5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN5_Ires)
            Me.dcCN6DaCS22_Ires = New System.Data.DataColumn("CN6DaCS22_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaCS22_Ires)
            Me.dcCN6DaNX87c3_Ires = New System.Data.DataColumn("CN6DaNX87c3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaNX87c3_Ires)
            Me.dcCN6DaMX25c2_Ires = New System.Data.DataColumn("CN6DaMX25c2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMX25c2_Ires)
            Me.dcCN6RispEn_Ires = New System.Data.DataColumn("CN6RispEn_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6RispEn_Ires)
            Me.dcCN6DaNX_Ires = New System.Data.DataColumn("CN6DaNX_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaNX_Ires)
            Me.dcCN6DaMX_Ires = New System.Data.DataColumn("CN6DaMX_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMX_Ires)
            Me.dcCN6DaMXDiCuiEr_Ires = New System.Data.DataColumn("CN6DaMXDiCuiEr_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6DaMXDiCuiEr_Ires)
            Me.dcCN6_Ires = New System.Data.DataColumn("CN6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN6_Ires)
            Me.dcCN7_Ires = New System.Data.DataColumn("CN7_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN7_Ires)
            Me.dcCN8_Ires = New System.Data.DataColumn("CN8_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN8_Ires)
            Me.dcCN9_Ires = New System.Data.DataColumn("CN9_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN9_Ires)
            Me.dcCN10_Ires = New System.Data.DataColumn("CN10_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10_Ires)
            Me.dcCN11_Ires = New System.Data.DataColumn("CN11_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN11_Ires)
            Me.dcCN12_Ires = New System.Data.DataColumn("CN12_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN12_Ires)
            Me.dcCN13_Ires = New System.Data.DataColumn("CN13_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN13_Ires)
            Me.dcReddPerdSocCons_P = New System.Data.DataColumn("ReddPerdSocCons_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddPerdSocCons_P)
            Me.dcNumSocCons = New System.Data.DataColumn("NumSocCons", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumSocCons)
            Me.dcTotReddPerdSocCons_P = New System.Data.DataColumn("TotReddPerdSocCons_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotReddPerdSocCons_P)
            Me.dcTotRettCons_P = New System.Data.DataColumn("TotRettCons_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotRettCons_P)
            Me.dcReddCompl_P = New System.Data.DataColumn("ReddCompl_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddCompl_P)
            Me.dcPerdUtil_P = New System.Data.DataColumn("PerdUtil_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdUtil_P)
            Me.dcACEStartLib_P = New System.Data.DataColumn("ACEStartLib_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcACEStartLib_P)
            Me.dcReddImpon_P = New System.Data.DataColumn("ReddImpon_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpon_P)
            Me.dcImpReddImpon_P = New System.Data.DataColumn("ImpReddImpon_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpReddImpon_P)
            Me.dcDetrazImp_P = New System.Data.DataColumn("DetrazImp_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDetrazImp_P)
            Me.dcImpNetta_P = New System.Data.DataColumn("ImpNetta_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpNetta_P)
            Me.dcAltCredImp_P = New System.Data.DataColumn("AltCredImp_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltCredImp_P)
            Me.dcRitTot_P = New System.Data.DataColumn("RitTot_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRitTot_P)
            Me.dcIres_P = New System.Data.DataColumn("Ires_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIres_P)
            Me.dcCredAttrSocGrup_P = New System.Data.DataColumn("CredAttrSocGrup_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredAttrSocGrup_P)
            Me.dcEccPrecDic_P = New System.Data.DataColumn("EccPrecDic_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccPrecDic_P)
            Me.dcEccCompF24_P = New System.Data.DataColumn("EccCompF24_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccCompF24_P)
            Me.dcAccEcc_P = New System.Data.DataColumn("AccEcc_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccEcc_P)
            Me.dcIresDeb_P = New System.Data.DataColumn("IresDeb_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIresDeb_P)
            Me.dcIresCre_P = New System.Data.DataColumn("IresCre_P", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIresCre_P)
            Me.dcCN10AlloggiSoc = New System.Data.DataColumn("CN10AlloggiSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10AlloggiSoc)
            Me.dcCN10AlloggiSoc_Ires = New System.Data.DataColumn("CN10AlloggiSoc_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10AlloggiSoc_Ires)
            Me.dcCN10Abruzzo_Ires = New System.Data.DataColumn("CN10Abruzzo_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCN10Abruzzo_Ires)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_241", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property Calc_CNColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_CN
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property CN1ReddMinColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN1ReddMin
            End Get
        End Property
        
        Public ReadOnly Property CN1Column() As System.Data.DataColumn
            Get
                Return Me.dcCN1
            End Get
        End Property
        
        Public ReadOnly Property CN2Column() As System.Data.DataColumn
            Get
                Return Me.dcCN2
            End Get
        End Property
        
        Public ReadOnly Property CN3DaCS71Column() As System.Data.DataColumn
            Get
                Return Me.dcCN3DaCS71
            End Get
        End Property
        
        Public ReadOnly Property CN3DaCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3DaCS
            End Get
        End Property
        
        Public ReadOnly Property CN3DaRSPienaColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3DaRSPiena
            End Get
        End Property
        
        Public ReadOnly Property CN3_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3_Flag
            End Get
        End Property
        
        Public ReadOnly Property CN3c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCN3c1
            End Get
        End Property
        
        Public ReadOnly Property CN3c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCN3c2
            End Get
        End Property
        
        Public ReadOnly Property CN3c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCN3c3
            End Get
        End Property
        
        Public ReadOnly Property CN4c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCN4c1
            End Get
        End Property
        
        Public ReadOnly Property CN4c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCN4c2
            End Get
        End Property
        
        Public ReadOnly Property CN4c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCN4c3
            End Get
        End Property
        
        Public ReadOnly Property CN4c4Column() As System.Data.DataColumn
            Get
                Return Me.dcCN4c4
            End Get
        End Property
        
        Public ReadOnly Property CN5DaCS71Column() As System.Data.DataColumn
            Get
                Return Me.dcCN5DaCS71
            End Get
        End Property
        
        Public ReadOnly Property CN5Column() As System.Data.DataColumn
            Get
                Return Me.dcCN5
            End Get
        End Property
        
        Public ReadOnly Property CN6DaCS22Column() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaCS22
            End Get
        End Property
        
        Public ReadOnly Property CN6DaNX87c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaNX87c3
            End Get
        End Property
        
        Public ReadOnly Property CN6RispEnColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6RispEn
            End Get
        End Property
        
    End Class
    
End Class
