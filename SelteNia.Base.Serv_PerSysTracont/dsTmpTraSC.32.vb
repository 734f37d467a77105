' Within the dataset's nested table class, InitVars binds each dc-prefixed field to the column of
' the same name in the table's inherited Columns collection, so that other members can reach a
' column through a field rather than a string lookup. Each assignment stores the reference that
' the lookup returns at the moment InitVars runs. The fields are therefore a snapshot: InitVars
' has to run after the columns are in place, and again if the collection is later rebuilt, or the
' fields keep the earlier references.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase
#Region " DataTable DEFINITION "
    Partial Public Class X807REEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ' Dichirazione colonne

        Friend Sub InitVars()
            ' Only this line pairs a field with its column, through an exact name string. If a
            ' column is renamed in the schema, its string here must be renamed too.
            Me.dcX807_DB7602023TCO = MyBase.Columns("X807_DB7602023TCO")

            ' The assignments can run in any order. Each line reads the collection independently
            ' and writes its own field, and no line reads a field set earlier.
            Me.dcX807_FLAG = MyBase.Columns("X807_FLAG")
            ' None of these lookups checks what the collection returns. InitVars adds no test of
            ' its own, so a name that matches nothing leaves its field holding whatever the lookup
            ' yields.
            Me.dcX807_Chiave = MyBase.Columns("X807_Chiave")
            Me.dcX807_CodFis = MyBase.Columns("X807_CodFis")
            Me.dcX807_SubIns = MyBase.Columns("X807_SubIns")
            ' X807_IniPer and X807_FinPer are bound side by side as two separate columns. Nothing
            ' in this method relates their values or checks them.
            Me.dcX807_IniPer = MyBase.Columns("X807_IniPer")
            Me.dcX807_FinPer = MyBase.Columns("X807_FinPer")
            Me.dcX807_Simulazione = MyBase.Columns("X807_Simulazione")
            Me.dcX807_TipoDich = MyBase.Columns("X807_TipoDich")
            Me.dcX807_RipCodif = MyBase.Columns("X807_RipCodif")
            Me.dcX807_DesAtNew = MyBase.Columns("X807_DesAtNew")
            Me.dcX807_CodifNew = MyBase.Columns("X807_CodifNew")
            Me.dcX807_TraStudi = MyBase.Columns("X807_TraStudi")
            Me.dcX807_CausaEsclStudi = MyBase.Columns("X807_CausaEsclStudi")
            Me.dcX807_VarAtt = MyBase.Columns("X807_VarAtt")
            Me.dcX807_CodCom = MyBase.Columns("X807_CodCom")
            Me.dcX807_ComAt = MyBase.Columns("X807_ComAt")
            Me.dcX807_ProAt = MyBase.Columns("X807_ProAt")
            Me.dcX807_IndAt = MyBase.Columns("X807_IndAt")
            Me.dcX807_CapAt = MyBase.Columns("X807_CapAt")
            ' The E-numbered columns are bound one by one, including several variants of the same
            ' number, such as E7Quote, E7Magg and E7Magg_29, each to its own field.
            Me.dcX807_E2 = MyBase.Columns("X807_E2")
            Me.dcX807_E3 = MyBase.Columns("X807_E3")
            Me.dcX807_E4 = MyBase.Columns("X807_E4")
            Me.dcX807_E5Perd = MyBase.Columns("X807_E5Perd")
            Me.dcX807_E7Quote = MyBase.Columns("X807_E7Quote")
            ' Filler columns are bound exactly like the other columns. Their numbers appear out of
            ' sequence in line order (04, 05, then 01, 02), which has no effect because each
            ' lookup is by name.
            Me.dcX807_Filler04 = MyBase.Columns("X807_Filler04")
            Me.dcX807_Filler05 = MyBase.Columns("X807_Filler05")
            Me.dcX807_E7Magg = MyBase.Columns("X807_E7Magg")
            Me.dcX807_E7Magg_29 = MyBase.Columns("X807_E7Magg_29")
            Me.dcX807_Filler01 = MyBase.Columns("X807_Filler01")
            Me.dcX807_E8Oneri = MyBase.Columns("X807_E8Oneri")
            Me.dcX807_E8Magg = MyBase.Columns("X807_E8Magg")
            Me.dcX807_E8Magg_29 = MyBase.Columns("X807_E8Magg_29")
            Me.dcX807_Filler02 = MyBase.Columns("X807_Filler02")
            Me.dcX807_E9 = MyBase.Columns("X807_E9")
            Me.dcX807_E10AltreSpe = MyBase.Columns("X807_E10AltreSpe")
            Me.dcX807_E10DiCuiBeni = MyBase.Columns("X807_E10DiCuiBeni")
            Me.dcX807_E11 = MyBase.Columns("X807_E11")
            Me.dcX807_E11CoCoCo = MyBase.Columns("X807_E11CoCoCo")
            Me.dcX807_Filler09 = MyBase.Columns("X807_Filler09")
            Me.dcX807_E12 = MyBase.Columns("X807_E12")
            Me.dcX807_E12DiCui = MyBase.Columns("X807_E12DiCui")
            Me.dcX807_E13 = MyBase.Columns("X807_E13")
            Me.dcX807_E14 = MyBase.Columns("X807_E14")
            Me.dcX807_E15Altre = MyBase.Columns("X807_E15Altre")
            Me.dcX807_E15SpeseAdd = MyBase.Columns("X807_E15SpeseAdd")
            Me.dcX807_E16Man = MyBase.Columns("X807_E16Man")
            Me.dcX807_E16Altre = MyBase.Columns("X807_E16Altre")
            Me.dcX807_E17SpeAlbMan = MyBase.Columns("X807_E17SpeAlbMan")
            Me.dcX807_E17AltreSpe = MyBase.Columns("X807_E17AltreSpe")
            Me.dcX807_E17SpeServizi = MyBase.Columns("X807_E17SpeServizi")
            Me.dcX807_E18 = MyBase.Columns("X807_E18")
            Me.dcX807_E19Altro = MyBase.Columns("X807_E19Altro")
            Me.dcX807_E19Costi = MyBase.Columns("X807_E19Costi")
            Me.dcX807_Filler07 = MyBase.Columns("X807_Filler07")
            Me.dcX807_Filler08 = MyBase.Columns("X807_Filler08")
            Me.dcX807_E19IMU = MyBase.Columns("X807_E19IMU")
            Me.dcX807_E24 = MyBase.Columns("X807_E24")
            ' The C_ groups repeat one prefix with numeric suffixes. GGPeriodo runs from 17 to 21,
            ' five columns, while Cos5 and Spe5 each run from 17 to 22, six columns. Adding a
            ' suffix means declaring a field and adding a line here.
            Me.dcX807_C_GGPeriodo_17 = MyBase.Columns("X807_C_GGPeriodo_17")
            Me.dcX807_C_GGPeriodo_18 = MyBase.Columns("X807_C_GGPeriodo_18")
            Me.dcX807_C_GGPeriodo_19 = MyBase.Columns("X807_C_GGPeriodo_19")
            Me.dcX807_C_GGPeriodo_20 = MyBase.Columns("X807_C_GGPeriodo_20")
            Me.dcX807_C_GGPeriodo_21 = MyBase.Columns("X807_C_GGPeriodo_21")
            Me.dcX807_C_Cos5_17 = MyBase.Columns("X807_C_Cos5_17")
            Me.dcX807_C_Cos5_18 = MyBase.Columns("X807_C_Cos5_18")
            Me.dcX807_C_Cos5_19 = MyBase.Columns("X807_C_Cos5_19")
            Me.dcX807_C_Cos5_20 = MyBase.Columns("X807_C_Cos5_20")
            Me.dcX807_C_Cos5_21 = MyBase.Columns("X807_C_Cos5_21")
            Me.dcX807_C_Cos5_22 = MyBase.Columns("X807_C_Cos5_22")
            Me.dcX807_C_Spe5_17 = MyBase.Columns("X807_C_Spe5_17")
            Me.dcX807_C_Spe5_18 = MyBase.Columns("X807_C_Spe5_18")
            Me.dcX807_C_Spe5_19 = MyBase.Columns("X807_C_Spe5_19")
            Me.dcX807_C_Spe5_20 = MyBase.Columns("X807_C_Spe5_20")
            Me.dcX807_C_Spe5_21 = MyBase.Columns("X807_C_Spe5_21")
            Me.dcX807_C_Spe5_22 = MyBase.Columns("X807_C_Spe5_22")
            ' S14 and S15 each bind four columns, c1Num through c4Imp, with Num and Imp suffixes
            ' alternating.
            Me.dcX807_S14_c1Num = MyBase.Columns("X807_S14_c1Num")
            Me.dcX807_S14_c2Imp = MyBase.Columns("X807_S14_c2Imp")
            Me.dcX807_S14_c3Num = MyBase.Columns("X807_S14_c3Num")
            Me.dcX807_S14_c4Imp = MyBase.Columns("X807_S14_c4Imp")
            Me.dcX807_S15_c1Num = MyBase.Columns("X807_S15_c1Num")
            Me.dcX807_S15_c2Imp = MyBase.Columns("X807_S15_c2Imp")
            Me.dcX807_S15_c3Num = MyBase.Columns("X807_S15_c3Num")
            Me.dcX807_S15_c4Imp = MyBase.Columns("X807_S15_c4Imp")
            ' S44, S45 and S46 are single columns with no c-suffixed parts, unlike the S14 and S15
            ' groups above.
            Me.dcX807_S44 = MyBase.Columns("X807_S44")
            Me.dcX807_S45 = MyBase.Columns("X807_S45")
            Me.dcX807_S46 = MyBase.Columns("X807_S46")
            Me.dcX807_Filler10 = MyBase.Columns("X807_Filler10")
            Me.dcX807_Filler11 = MyBase.Columns("X807_Filler11")
            Me.dcX807_EsenteIva = MyBase.Columns("X807_EsenteIva")
            Me.dcX807_VolAff = MyBase.Columns("X807_VolAff")
            Me.dcX807_AltreOp = MyBase.Columns("X807_AltreOp")
            Me.dcX807_G17_StudiB = MyBase.Columns("X807_G17_StudiB")
            ' The Iva-related columns, including the two DiCui variants, are separate fields. No
            ' value here is derived from another.
            Me.dcX807_Iva = MyBase.Columns("X807_Iva")
            Me.dcX807_SplitPayment = MyBase.Columns("X807_SplitPayment")
            Me.dcX807_IvaDiCuiAnniPrec = MyBase.Columns("X807_IvaDiCuiAnniPrec")
            Me.dcX807_IvaDiCuiAnnoCorr = MyBase.Columns("X807_IvaDiCuiAnnoCorr")
            Me.dcX807_G19_StudiC = MyBase.Columns("X807_G19_StudiC")
            Me.dcX807_AltraIva = MyBase.Columns("X807_AltraIva")
            Me.dcX807_Filler03 = MyBase.Columns("X807_Filler03")
            Me.dcX807_Filler06 = MyBase.Columns("X807_Filler06")
            ' This is the last binding before the method returns. A field declared in the class
            ' but not assigned here stays Nothing after InitVars runs.
            Me.dcX807_H_ValBeniStr = MyBase.Columns("X807_H_ValBeniStr")
            Me.dcX807_Filler12 = MyBase.Columns("X807_Filler12")

        End Sub

        End Class

#End Region

End Class
