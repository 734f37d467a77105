Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits DataSetBase

    Partial Public Class _760_184DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcZ1_CodFis = New System.Data.DataColumn("Z1_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ1_CodFis.MaxLength = 16
            Columns.Add(dcZ1_CodFis)
            dcZ1_EveEcc = New System.Data.DataColumn("Z1_EveEcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ1_EveEcc)
            dcZ2_Somme = New System.Data.DataColumn("Z2_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ2_Somme)
            dcZ2_Ali = New System.Data.DataColumn("Z2_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ2_Ali)
            dcZ2_Riten = New System.Data.DataColumn("Z2_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ2_Riten)
            dcZ3_Somme = New System.Data.DataColumn("Z3_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ3_Somme)
            dcZ3_Ali = New System.Data.DataColumn("Z3_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ3_Ali)
            dcZ3_Riten = New System.Data.DataColumn("Z3_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ3_Riten)
            dcZ4_Somme = New System.Data.DataColumn("Z4_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ4_Somme)
            dcZ4_Ali = New System.Data.DataColumn("Z4_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ4_Ali)
            dcZ4_Riten = New System.Data.DataColumn("Z4_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ4_Riten)
            dcZ5_Somme = New System.Data.DataColumn("Z5_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ5_Somme)
            dcZ5_Ali = New System.Data.DataColumn("Z5_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ5_Ali)
            dcZ5_Riten = New System.Data.DataColumn("Z5_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ5_Riten)
            dcZ6_Somme = New System.Data.DataColumn("Z6_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ6_Somme)
            dcZ6_Ali = New System.Data.DataColumn("Z6_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ6_Ali)
            dcZ6_Riten = New System.Data.DataColumn("Z6_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ6_Riten)
            dcZ7_Somme = New System.Data.DataColumn("Z7_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ7_Somme)
            dcZ7_Ali = New System.Data.DataColumn("Z7_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ7_Ali)
            dcZ7_Riten = New System.Data.DataColumn("Z7_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ7_Riten)
            dcZ8_Somme = New System.Data.DataColumn("Z8_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ8_Somme)
            dcZ8_Ali = New System.Data.DataColumn("Z8_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ8_Ali)
            dcZ8_Riten = New System.Data.DataColumn("Z8_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ8_Riten)
            dcZ9_Somme = New System.Data.DataColumn("Z9_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ9_Somme)
            dcZ9_Ali = New System.Data.DataColumn("Z9_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ9_Ali)
            dcZ9_Riten = New System.Data.DataColumn("Z9_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ9_Riten)
            dcZ10_Somme = New System.Data.DataColumn("Z10_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ10_Somme)
            dcZ10_Ali = New System.Data.DataColumn("Z10_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ10_Ali)
            dcZ10_Riten = New System.Data.DataColumn("Z10_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ10_Riten)
            dcZ11_Periodo = New System.Data.DataColumn("Z11_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ11_Periodo.MaxLength = 6
            Columns.Add(dcZ11_Periodo)
            dcZ11_Ritenute = New System.Data.DataColumn("Z11_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ11_Ritenute)
            dcZ11_CreImp = New System.Data.DataColumn("Z11_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ11_CreImp)
            dcZ11_ImpVers = New System.Data.DataColumn("Z11_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ11_ImpVers)
            dcZ11_Interessi = New System.Data.DataColumn("Z11_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ11_Interessi)
            dcZ11_Ravvedimento = New System.Data.DataColumn("Z11_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ11_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ11_Ravvedimento)
            dcZ11_Note = New System.Data.DataColumn("Z11_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ11_Note.MaxLength = 11
            Columns.Add(dcZ11_Note)
            dcZ11_CodTrib = New System.Data.DataColumn("Z11_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ11_CodTrib.MaxLength = 4
            Columns.Add(dcZ11_CodTrib)
            dcZ11_DataVers = New System.Data.DataColumn("Z11_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ11_DataVers.MaxLength = 8
            Columns.Add(dcZ11_DataVers)
            dcZ12_Periodo = New System.Data.DataColumn("Z12_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ12_Periodo.MaxLength = 6
            Columns.Add(dcZ12_Periodo)
            dcZ12_Ritenute = New System.Data.DataColumn("Z12_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ12_Ritenute)
            dcZ12_CreImp = New System.Data.DataColumn("Z12_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ12_CreImp)
            dcZ12_ImpVers = New System.Data.DataColumn("Z12_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ12_ImpVers)
            dcZ12_Interessi = New System.Data.DataColumn("Z12_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ12_Interessi)
            dcZ12_Ravvedimento = New System.Data.DataColumn("Z12_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ12_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ12_Ravvedimento)
            dcZ12_Note = New System.Data.DataColumn("Z12_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ12_Note.MaxLength = 11
            Columns.Add(dcZ12_Note)
            dcZ12_CodTrib = New System.Data.DataColumn("Z12_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ12_CodTrib.MaxLength = 4
            Columns.Add(dcZ12_CodTrib)
            dcZ12_DataVers = New System.Data.DataColumn("Z12_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ12_DataVers.MaxLength = 8
            Columns.Add(dcZ12_DataVers)
            dcZ13_Periodo = New System.Data.DataColumn("Z13_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ13_Periodo.MaxLength = 6
            Columns.Add(dcZ13_Periodo)
            dcZ13_Ritenute = New System.Data.DataColumn("Z13_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ13_Ritenute)
            dcZ13_CreImp = New System.Data.DataColumn("Z13_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ13_CreImp)
            dcZ13_ImpVers = New System.Data.DataColumn("Z13_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ13_ImpVers)
            dcZ13_Interessi = New System.Data.DataColumn("Z13_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ13_Interessi)
            dcZ13_Ravvedimento = New System.Data.DataColumn("Z13_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ13_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ13_Ravvedimento)
            dcZ13_Note = New System.Data.DataColumn("Z13_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ13_Note.MaxLength = 11
            Columns.Add(dcZ13_Note)
            dcZ13_CodTrib = New System.Data.DataColumn("Z13_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ13_CodTrib.MaxLength = 4
            Columns.Add(dcZ13_CodTrib)
            dcZ13_DataVers = New System.Data.DataColumn("Z13_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ13_DataVers.MaxLength = 8
            Columns.Add(dcZ13_DataVers)
            dcZ14_Periodo = New System.Data.DataColumn("Z14_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ14_Periodo.MaxLength = 6
            Columns.Add(dcZ14_Periodo)
            dcZ14_Ritenute = New System.Data.DataColumn("Z14_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ14_Ritenute)
            dcZ14_CreImp = New System.Data.DataColumn("Z14_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ14_CreImp)
            dcZ14_ImpVers = New System.Data.DataColumn("Z14_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ14_ImpVers)
            dcZ14_Interessi = New System.Data.DataColumn("Z14_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ14_Interessi)
            dcZ14_Ravvedimento = New System.Data.DataColumn("Z14_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ14_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ14_Ravvedimento)
            dcZ14_Note = New System.Data.DataColumn("Z14_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ14_Note.MaxLength = 11
            Columns.Add(dcZ14_Note)
            dcZ14_CodTrib = New System.Data.DataColumn("Z14_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ14_CodTrib.MaxLength = 4
            Columns.Add(dcZ14_CodTrib)
            dcZ14_DataVers = New System.Data.DataColumn("Z14_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ14_DataVers.MaxLength = 8
            Columns.Add(dcZ14_DataVers)
            dcZ15_Periodo = New System.Data.DataColumn("Z15_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ15_Periodo.MaxLength = 6
            Columns.Add(dcZ15_Periodo)
            dcZ15_Ritenute = New System.Data.DataColumn("Z15_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ15_Ritenute)
            dcZ15_CreImp = New System.Data.DataColumn("Z15_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ15_CreImp)
            dcZ15_ImpVers = New System.Data.DataColumn("Z15_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ15_ImpVers)
            dcZ15_Interessi = New System.Data.DataColumn("Z15_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ15_Interessi)
            dcZ15_Ravvedimento = New System.Data.DataColumn("Z15_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ15_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ15_Ravvedimento)
            dcZ15_Note = New System.Data.DataColumn("Z15_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ15_Note.MaxLength = 11
            Columns.Add(dcZ15_Note)
            dcZ15_CodTrib = New System.Data.DataColumn("Z15_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ15_CodTrib.MaxLength = 4
            Columns.Add(dcZ15_CodTrib)
            dcZ15_DataVers = New System.Data.DataColumn("Z15_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ15_DataVers.MaxLength = 8
            Columns.Add(dcZ15_DataVers)
            dcZ16_Periodo = New System.Data.DataColumn("Z16_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ16_Periodo.MaxLength = 6
            Columns.Add(dcZ16_Periodo)
            dcZ16_Ritenute = New System.Data.DataColumn("Z16_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ16_Ritenute)
            dcZ16_CreImp = New System.Data.DataColumn("Z16_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ16_CreImp)
            dcZ16_ImpVers = New System.Data.DataColumn("Z16_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ16_ImpVers)
            dcZ16_Interessi = New System.Data.DataColumn("Z16_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ16_Interessi)
            dcZ16_Ravvedimento = New System.Data.DataColumn("Z16_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ16_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ16_Ravvedimento)
            dcZ16_Note = New System.Data.DataColumn("Z16_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ16_Note.MaxLength = 11
            Columns.Add(dcZ16_Note)
            dcZ16_CodTrib = New System.Data.DataColumn("Z16_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ16_CodTrib.MaxLength = 4
            Columns.Add(dcZ16_CodTrib)
            dcZ16_DataVers = New System.Data.DataColumn("Z16_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ16_DataVers.MaxLength = 8
            Columns.Add(dcZ16_DataVers)
            dcZ17_Periodo = New System.Data.DataColumn("Z17_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ17_Periodo.MaxLength = 6
            Columns.Add(dcZ17_Periodo)
            dcZ17_Ritenute = New System.Data.DataColumn("Z17_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ17_Ritenute)
            dcZ17_CreImp = New System.Data.DataColumn("Z17_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ17_CreImp)
            dcZ17_ImpVers = New System.Data.DataColumn("Z17_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ17_ImpVers)
            dcZ17_Interessi = New System.Data.DataColumn("Z17_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ17_Interessi)
            dcZ17_Ravvedimento = New System.Data.DataColumn("Z17_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ17_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ17_Ravvedimento)
            dcZ17_Note = New System.Data.DataColumn("Z17_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ17_Note.MaxLength = 11
            Columns.Add(dcZ17_Note)
            dcZ17_CodTrib = New System.Data.DataColumn("Z17_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ17_CodTrib.MaxLength = 4
            Columns.Add(dcZ17_CodTrib)
            dcZ17_DataVers = New System.Data.DataColumn("Z17_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ17_DataVers.MaxLength = 8
            Columns.Add(dcZ17_DataVers)
            dcZ18_Periodo = New System.Data.DataColumn("Z18_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ18_Periodo.MaxLength = 6
            Columns.Add(dcZ18_Periodo)
            dcZ18_Ritenute = New System.Data.DataColumn("Z18_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ18_Ritenute)
            dcZ18_CreImp = New System.Data.DataColumn("Z18_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ18_CreImp)
            dcZ18_ImpVers = New System.Data.DataColumn("Z18_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ18_ImpVers)
            dcZ18_Interessi = New System.Data.DataColumn("Z18_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ18_Interessi)
            dcZ18_Ravvedimento = New System.Data.DataColumn("Z18_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ18_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ18_Ravvedimento)
            dcZ18_Note = New System.Data.DataColumn("Z18_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ18_Note.MaxLength = 11
            Columns.Add(dcZ18_Note)
            dcZ18_CodTrib = New System.Data.DataColumn("Z18_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ18_CodTrib.MaxLength = 4
            Columns.Add(dcZ18_CodTrib)
            dcZ18_DataVers = New System.Data.DataColumn("Z18_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ18_DataVers.MaxLength = 8
            Columns.Add(dcZ18_DataVers)
            dcZ19_Periodo = New System.Data.DataColumn("Z19_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ19_Periodo.MaxLength = 6
            Columns.Add(dcZ19_Periodo)
            dcZ19_Ritenute = New System.Data.DataColumn("Z19_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ19_Ritenute)
            dcZ19_CreImp = New System.Data.DataColumn("Z19_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ19_CreImp)
            dcZ19_ImpVers = New System.Data.DataColumn("Z19_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ19_ImpVers)
            dcZ19_Interessi = New System.Data.DataColumn("Z19_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ19_Interessi)
            dcZ19_Ravvedimento = New System.Data.DataColumn("Z19_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ19_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ19_Ravvedimento)
            dcZ19_Note = New System.Data.DataColumn("Z19_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ19_Note.MaxLength = 11
            Columns.Add(dcZ19_Note)
            dcZ19_CodTrib = New System.Data.DataColumn("Z19_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ19_CodTrib.MaxLength = 4
            Columns.Add(dcZ19_CodTrib)
            dcZ19_DataVers = New System.Data.DataColumn("Z19_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ19_DataVers.MaxLength = 8
            Columns.Add(dcZ19_DataVers)
            dcZ20_Periodo = New System.Data.DataColumn("Z20_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ20_Periodo.MaxLength = 6
            Columns.Add(dcZ20_Periodo)
            dcZ20_Ritenute = New System.Data.DataColumn("Z20_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ20_Ritenute)
            dcZ20_CreImp = New System.Data.DataColumn("Z20_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ20_CreImp)
            dcZ20_ImpVers = New System.Data.DataColumn("Z20_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ20_ImpVers)
            dcZ20_Interessi = New System.Data.DataColumn("Z20_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ20_Interessi)
            dcZ20_Ravvedimento = New System.Data.DataColumn("Z20_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ20_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ20_Ravvedimento)
            dcZ20_Note = New System.Data.DataColumn("Z20_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ20_Note.MaxLength = 11
            Columns.Add(dcZ20_Note)
            dcZ20_CodTrib = New System.Data.DataColumn("Z20_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ20_CodTrib.MaxLength = 4
            Columns.Add(dcZ20_CodTrib)
            dcZ20_DataVers = New System.Data.DataColumn("Z20_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ20_DataVers.MaxLength = 8
            Columns.Add(dcZ20_DataVers)
            dcZ21_Periodo = New System.Data.DataColumn("Z21_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ21_Periodo.MaxLength = 6
            Columns.Add(dcZ21_Periodo)
            dcZ21_Ritenute = New System.Data.DataColumn("Z21_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ21_Ritenute)
            dcZ21_CreImp = New System.Data.DataColumn("Z21_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ21_CreImp)
            dcZ21_ImpVers = New System.Data.DataColumn("Z21_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ21_ImpVers)
            dcZ21_Interessi = New System.Data.DataColumn("Z21_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ21_Interessi)
            dcZ21_Ravvedimento = New System.Data.DataColumn("Z21_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ21_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ21_Ravvedimento)
            dcZ21_Note = New System.Data.DataColumn("Z21_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ21_Note.MaxLength = 11
            Columns.Add(dcZ21_Note)
            dcZ21_CodTrib = New System.Data.DataColumn("Z21_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ21_CodTrib.MaxLength = 4
            Columns.Add(dcZ21_CodTrib)
            dcZ21_DataVers = New System.Data.DataColumn("Z21_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ21_DataVers.MaxLength = 8
            Columns.Add(dcZ21_DataVers)
            dcZ22_Periodo = New System.Data.DataColumn("Z22_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ22_Periodo.MaxLength = 6
            Columns.Add(dcZ22_Periodo)
            dcZ22_Ritenute = New System.Data.DataColumn("Z22_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ22_Ritenute)
            dcZ22_CreImp = New System.Data.DataColumn("Z22_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ22_CreImp)
            dcZ22_ImpVers = New System.Data.DataColumn("Z22_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ22_ImpVers)
            dcZ22_Interessi = New System.Data.DataColumn("Z22_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ22_Interessi)
            dcZ22_Ravvedimento = New System.Data.DataColumn("Z22_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ22_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ22_Ravvedimento)
            dcZ22_Note = New System.Data.DataColumn("Z22_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ22_Note.MaxLength = 11
            Columns.Add(dcZ22_Note)
            dcZ22_CodTrib = New System.Data.DataColumn("Z22_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ22_CodTrib.MaxLength = 4
            Columns.Add(dcZ22_CodTrib)
            dcZ22_DataVers = New System.Data.DataColumn("Z22_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ22_DataVers.MaxLength = 8
            Columns.Add(dcZ22_DataVers)
            dcZ23_Periodo = New System.Data.DataColumn("Z23_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ23_Periodo.MaxLength = 6
            Columns.Add(dcZ23_Periodo)
            dcZ23_Ritenute = New System.Data.DataColumn("Z23_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ23_Ritenute)
            dcZ23_CreImp = New System.Data.DataColumn("Z23_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ23_CreImp)
            dcZ23_ImpVers = New System.Data.DataColumn("Z23_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ23_ImpVers)
            dcZ23_Interessi = New System.Data.DataColumn("Z23_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ23_Interessi)
            dcZ23_Ravvedimento = New System.Data.DataColumn("Z23_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ23_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ23_Ravvedimento)
            dcZ23_Note = New System.Data.DataColumn("Z23_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ23_Note.MaxLength = 11
            Columns.Add(dcZ23_Note)
            dcZ23_CodTrib = New System.Data.DataColumn("Z23_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ23_CodTrib.MaxLength = 4
            Columns.Add(dcZ23_CodTrib)
            dcZ23_DataVers = New System.Data.DataColumn("Z23_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ23_DataVers.MaxLength = 8
            Columns.Add(dcZ23_DataVers)
            dcZ24_Periodo = New System.Data.DataColumn("Z24_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ24_Periodo.MaxLength = 6
            Columns.Add(dcZ24_Periodo)
            dcZ24_Ritenute = New System.Data.DataColumn("Z24_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ24_Ritenute)
            dcZ24_CreImp = New System.Data.DataColumn("Z24_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ24_CreImp)
            dcZ24_ImpVers = New System.Data.DataColumn("Z24_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ24_ImpVers)
            dcZ24_Interessi = New System.Data.DataColumn("Z24_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ24_Interessi)
            dcZ24_Ravvedimento = New System.Data.DataColumn("Z24_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ24_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ24_Ravvedimento)
            dcZ24_Note = New System.Data.DataColumn("Z24_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ24_Note.MaxLength = 11
            Columns.Add(dcZ24_Note)
            dcZ24_CodTrib = New System.Data.DataColumn("Z24_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ24_CodTrib.MaxLength = 4
            Columns.Add(dcZ24_CodTrib)
            dcZ24_DataVers = New System.Data.DataColumn("Z24_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ24_DataVers.MaxLength = 8
            Columns.Add(dcZ24_DataVers)
            dcZ25_Periodo = New System.Data.DataColumn("Z25_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ25_Periodo.MaxLength = 6
            Columns.Add(dcZ25_Periodo)
            dcZ25_Ritenute = New System.Data.DataColumn("Z25_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ25_Ritenute)
            dcZ25_CreImp = New System.Data.DataColumn("Z25_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ25_CreImp)
            dcZ25_ImpVers = New System.Data.DataColumn("Z25_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ25_ImpVers)
            dcZ25_Interessi = New System.Data.DataColumn("Z25_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ25_Interessi)
            dcZ25_Ravvedimento = New System.Data.DataColumn("Z25_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ25_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ25_Ravvedimento)
            dcZ25_Note = New System.Data.DataColumn("Z25_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ25_Note.MaxLength = 11
            Columns.Add(dcZ25_Note)
            dcZ25_CodTrib = New System.Data.DataColumn("Z25_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ25_CodTrib.MaxLength = 4
            Columns.Add(dcZ25_CodTrib)
            dcZ25_DataVers = New System.Data.DataColumn("Z25_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ25_DataVers.MaxLength = 8
            Columns.Add(dcZ25_DataVers)
            dcZ26_Periodo = New System.Data.DataColumn("Z26_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ26_Periodo.MaxLength = 6
            Columns.Add(dcZ26_Periodo)
            dcZ26_Ritenute = New System.Data.DataColumn("Z26_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ26_Ritenute)
            dcZ26_CreImp = New System.Data.DataColumn("Z26_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ26_CreImp)
            dcZ26_ImpVers = New System.Data.DataColumn("Z26_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ26_ImpVers)
            dcZ26_Interessi = New System.Data.DataColumn("Z26_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ26_Interessi)
            dcZ26_Ravvedimento = New System.Data.DataColumn("Z26_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ26_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ26_Ravvedimento)
            dcZ26_Note = New System.Data.DataColumn("Z26_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ26_Note.MaxLength = 11
            Columns.Add(dcZ26_Note)
            dcZ26_CodTrib = New System.Data.DataColumn("Z26_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ26_CodTrib.MaxLength = 4
            Columns.Add(dcZ26_CodTrib)
            dcZ26_DataVers = New System.Data.DataColumn("Z26_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ26_DataVers.MaxLength = 8
            Columns.Add(dcZ26_DataVers)
            dcZ27_Periodo = New System.Data.DataColumn("Z27_Periodo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ27_Periodo.MaxLength = 6
            Columns.Add(dcZ27_Periodo)
            dcZ27_Ritenute = New System.Data.DataColumn("Z27_Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ27_Ritenute)
            dcZ27_CreImp = New System.Data.DataColumn("Z27_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ27_CreImp)
            dcZ27_ImpVers = New System.Data.DataColumn("Z27_ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ27_ImpVers)
            dcZ27_Interessi = New System.Data.DataColumn("Z27_Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ27_Interessi)
            dcZ27_Ravvedimento = New System.Data.DataColumn("Z27_Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ27_Ravvedimento.MaxLength = 1
            Columns.Add(dcZ27_Ravvedimento)
            dcZ27_Note = New System.Data.DataColumn("Z27_Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ27_Note.MaxLength = 11
            Columns.Add(dcZ27_Note)
            dcZ27_CodTrib = New System.Data.DataColumn("Z27_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ27_CodTrib.MaxLength = 4
            Columns.Add(dcZ27_CodTrib)
            dcZ27_DataVers = New System.Data.DataColumn("Z27_DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcZ27_DataVers.MaxLength = 8
            Columns.Add(dcZ27_DataVers)
            dcZ30 = New System.Data.DataColumn("Z30", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ30)
            dcZ31c1 = New System.Data.DataColumn("Z31c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c1)
            dcZ31c2 = New System.Data.DataColumn("Z31c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c2)
            dcZ31c3 = New System.Data.DataColumn("Z31c3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c3)
            dcZ31c4 = New System.Data.DataColumn("Z31c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c4)
            dcZ31c5 = New System.Data.DataColumn("Z31c5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c5)
            dcZ31c6 = New System.Data.DataColumn("Z31c6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcZ31c6)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            Constraints.Add(New System.Data.UniqueConstraint( _
                            "Uqc760_184", _
                             New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, _
                             True))

        End Sub

    End Class

End Class
