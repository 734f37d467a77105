' Defines, inside the partial dataset class, a typed table class for the "IVA_011" table, derived
' from the framework's DataTableBase, whose private fields cache references to its DataColumn
' objects. One constructor names the table itself and calls InitClass. The other takes its name
' from a DataTable it is given. Both then assign the same database name, year, schema,
' update-order value and program namespace. InitVars fills every cached column field by looking
' its column up by name, so it must run after the columns exist and again whenever they are
' replaced, or the fields keep Nothing or stale references. The DebuggerStepThrough attribute
' makes the debugger step over this nested class's code rather than into it.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _IVA_011DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each dc field holds the DataColumn whose name is the field name without its dc prefix,
        ''' so dcFLAG holds the column "FLAG". A field is Nothing from construction until InitVars
        ''' assigns it.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcForzaDati As Global.System.Data.DataColumn
        
        Private dcCalcA As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The A-numbered fields keep the number and suffix of their column names exactly. Renaming
        ''' a column in the table therefore means renaming the matching field and its InitVars line
        ''' together, or the lookup finds nothing and the field stays Nothing.
        ''' </summary>
        Private dcA1ParIva As Global.System.Data.DataColumn
        
        Private dcDataFus As Global.System.Data.DataColumn
        
        Private dcA1Bar As Global.System.Data.DataColumn
        
        Private dcA1Bar2 As Global.System.Data.DataColumn
        
        Private dcA1ParIva2 As Global.System.Data.DataColumn
        
        Private dcA1Cred As Global.System.Data.DataColumn
        
        Private dcA2Codifica As Global.System.Data.DataColumn
        
        Private dcA2DesAtt As Global.System.Data.DataColumn
        
        Private dcA3 As Global.System.Data.DataColumn
        
        Private dcA4c1 As Global.System.Data.DataColumn
        
        Private dcA4c2 As Global.System.Data.DataColumn
        
        Private dcA4ParIva As Global.System.Data.DataColumn
        
        Private dcA5Acqc1 As Global.System.Data.DataColumn
        
        Private dcA5Acqc2 As Global.System.Data.DataColumn
        
        Private dcA5Serc1 As Global.System.Data.DataColumn
        
        Private dcA5Serc2 As Global.System.Data.DataColumn
        
        Private dcA10 As Global.System.Data.DataColumn
        
        Private dcA11 As Global.System.Data.DataColumn
        
        Private dcA12Anno As Global.System.Data.DataColumn
        
        Private dcA12Imp As Global.System.Data.DataColumn
        
        Private dcA13 As Global.System.Data.DataColumn
        
        Private dcA14Bar As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CalcA15 and A15 are two separate columns, each with its own lookup, so either can be
        ''' absent without affecting the other.
        ''' </summary>
        Private dcCalcA15 As Global.System.Data.DataColumn
        
        Private dcA15 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The F-numbered fields come in two blocks: F31 to F35 here, and F24 to F27 near the end
        ''' of the list. InitVars resolves them in the same split order, which is harmless because
        ''' each lookup stands alone.
        ''' </summary>
        Private dcF31_Studi As Global.System.Data.DataColumn
        
        Private dcF32_Studi As Global.System.Data.DataColumn
        
        Private dcF33_Studi As Global.System.Data.DataColumn
        
        Private dcF35_StudiA As Global.System.Data.DataColumn
        
        Private dcF35_StudiB As Global.System.Data.DataColumn
        
        Private dcBarNoVG As Global.System.Data.DataColumn
        
        Private dcAttPrev As Global.System.Data.DataColumn
        
        Private dcImpresaSociale As Global.System.Data.DataColumn
        
        Private dcStartup As Global.System.Data.DataColumn
        
        Private dcScioglimento As Global.System.Data.DataColumn
        
        Private dcSoggNoObb As Global.System.Data.DataColumn
        
        Private dcSituaz As Global.System.Data.DataColumn
        
        Private dcCausaEscl As Global.System.Data.DataColumn
        
        Private dcDisSocComodo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Filler03 is declared after SocNonOp rather than beside Filler01 and Filler02, and
        ''' InitVars keeps that same position.
        ''' </summary>
        Private dcFiller01 As Global.System.Data.DataColumn
        
        Private dcFiller02 As Global.System.Data.DataColumn
        
        Private dcSocNonOp As Global.System.Data.DataColumn
        
        Private dcFiller03 As Global.System.Data.DataColumn
        
        Private dcIrap As Global.System.Data.DataColumn
        
        Private dcIVA As Global.System.Data.DataColumn
        
        Private dcCasiPart As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Ac1, Ac2 and Ac3 groups each carry the same ten suffixes: GG, Beni, ImmA10, ImmAb,
        ''' Imm, Altre, Ricavi, IncRim, Prov and Comuni, which makes 30 fields. A suffix added to
        ''' one group keeps the three parallel only if it is added to all of them, both here and in
        ''' InitVars.
        ''' </summary>
        Private dcAc1_GG As Global.System.Data.DataColumn
        
        Private dcAc1_Beni As Global.System.Data.DataColumn
        
        Private dcAc1_ImmA10 As Global.System.Data.DataColumn
        
        Private dcAc1_ImmAb As Global.System.Data.DataColumn
        
        Private dcAc1_Imm As Global.System.Data.DataColumn
        
        Private dcAc1_Altre As Global.System.Data.DataColumn
        
        Private dcAc1_Ricavi As Global.System.Data.DataColumn
        
        Private dcAc1_IncRim As Global.System.Data.DataColumn
        
        Private dcAc1_Prov As Global.System.Data.DataColumn
        
        Private dcAc1_Comuni As Global.System.Data.DataColumn
        
        Private dcAc2_GG As Global.System.Data.DataColumn
        
        Private dcAc2_Beni As Global.System.Data.DataColumn
        
        Private dcAc2_ImmA10 As Global.System.Data.DataColumn
        
        Private dcAc2_ImmAb As Global.System.Data.DataColumn
        
        Private dcAc2_Imm As Global.System.Data.DataColumn
        
        Private dcAc2_Altre As Global.System.Data.DataColumn
        
        Private dcAc2_Ricavi As Global.System.Data.DataColumn
        
        Private dcAc2_IncRim As Global.System.Data.DataColumn
        
        Private dcAc2_Prov As Global.System.Data.DataColumn
        
        Private dcAc2_Comuni As Global.System.Data.DataColumn
        
        Private dcAc3_GG As Global.System.Data.DataColumn
        
        Private dcAc3_Beni As Global.System.Data.DataColumn
        
        Private dcAc3_ImmA10 As Global.System.Data.DataColumn
        
        Private dcAc3_ImmAb As Global.System.Data.DataColumn
        
        Private dcAc3_Imm As Global.System.Data.DataColumn
        
        Private dcAc3_Altre As Global.System.Data.DataColumn
        
        Private dcAc3_Ricavi As Global.System.Data.DataColumn
        
        Private dcAc3_IncRim As Global.System.Data.DataColumn
        
        Private dcAc3_Prov As Global.System.Data.DataColumn
        
        Private dcAc3_Comuni As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Med group repeats nine of the ten Ac suffixes and has no GG field. Code that walks
        ''' the four groups by suffix therefore finds 10 + 10 + 10 + 9 = 39 columns, not 40, and
        ''' cannot assume a Med_GG column.
        ''' </summary>
        Private dcMed_Beni As Global.System.Data.DataColumn
        
        Private dcMed_ImmA10 As Global.System.Data.DataColumn
        
        Private dcMed_ImmAb As Global.System.Data.DataColumn
        
        Private dcMed_Imm As Global.System.Data.DataColumn
        
        Private dcMed_Altre As Global.System.Data.DataColumn
        
        Private dcMed_Ricavi As Global.System.Data.DataColumn
        
        Private dcMed_IncRim As Global.System.Data.DataColumn
        
        Private dcMed_Prov As Global.System.Data.DataColumn
        
        Private dcMed_Comuni As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' S1 to S6 each have only a c1 field. S7 has c2 and c3 but no c1, so the S group holds
        ''' eight fields in all.
        ''' </summary>
        Private dcS1_c1 As Global.System.Data.DataColumn
        
        Private dcS2_c1 As Global.System.Data.DataColumn
        
        Private dcS3_c1 As Global.System.Data.DataColumn
        
        Private dcS4_c1 As Global.System.Data.DataColumn
        
        Private dcS5_c1 As Global.System.Data.DataColumn
        
        Private dcS6_c1 As Global.System.Data.DataColumn
        
        Private dcS7_c2 As Global.System.Data.DataColumn
        
        Private dcS7_c3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RicPres, NoAdeg and VolAff each have an IPerPrec and an IIPerPrec column. NoAdeg and
        ''' VolAffPerCorr add one more each, giving eight fields from here to VolAffIIPerPrec.
        ''' </summary>
        Private dcRicPresIPerPrec As Global.System.Data.DataColumn
        
        Private dcRicPresIIPerPrec As Global.System.Data.DataColumn
        
        Private dcNoAdeg As Global.System.Data.DataColumn
        
        Private dcNoAdegIPerPrec As Global.System.Data.DataColumn
        
        Private dcNoAdegIIPerPrec As Global.System.Data.DataColumn
        
        Private dcVolAffPerCorr As Global.System.Data.DataColumn
        
        Private dcVolAffIPerPrec As Global.System.Data.DataColumn
        
        Private dcVolAffIIPerPrec As Global.System.Data.DataColumn
        
        Private dcRipSezVer As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Flag_VolAffPerCorr is a column separate from VolAffPerCorr, and each is looked up on its
        ''' own.
        ''' </summary>
        Private dcFlag_VolAffPerCorr As Global.System.Data.DataColumn
        
        Private dcTotVersCovid19 As Global.System.Data.DataColumn
        
        Private dcF24_Studi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' F25_Studi is split over c1, c2 and c3, while F24, F26 and F27 are single columns.
        ''' </summary>
        Private dcF25_Studi_c1 As Global.System.Data.DataColumn
        
        Private dcF25_Studi_c2 As Global.System.Data.DataColumn
        
        Private dcF25_Studi_c3 As Global.System.Data.DataColumn
        
        Private dcF26_Studi As Global.System.Data.DataColumn
        
        Private dcF27_Studi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A16c1 to A16c6 are six consecutive columns declared apart from the other A fields, after
        ''' the F fields. InitVars resolves them at the same point in its sequence.
        ''' </summary>
        Private dcA16c1 As Global.System.Data.DataColumn
        
        Private dcA16c2 As Global.System.Data.DataColumn
        
        Private dcA16c3 As Global.System.Data.DataColumn
        
        Private dcA16c4 As Global.System.Data.DataColumn
        
        Private dcA16c5 As Global.System.Data.DataColumn
        
        Private dcA16c6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The three Sys_ fields close the declaration list, and they are also the last three
        ''' lookups in InitVars.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            ' The first constructor always names the table "IVA_011". The second constructor takes
            ' bridator name from the table it is given, so a table built that way may carry a different
            ' name.
            MyBase.New("IVA_011")
            ' This constructor calls InitClass before setting the properties below. The
            ' constructor that takes a table does not call it.
            Me.InitClass()
            ' NomeDatabase and YearForDbUnico are set to the same literals in both constructors.
            ' Changing either one keeps tables built by the two constructors consistent only if
            ' both places change together.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' OrdineAggiornamento is 1 in both constructors. Schema and ProgramNs are also
            ' repeated unchanged in the second constructor.
            OrdineAggiornamento = 1
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' If table is Nothing, reading table.TableName throws a NullReferenceException before the
        ''' base constructor runs. The name is the only thing this constructor reads from the given
        ''' table; none of its columns or rows are touched here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' These five assignments match the ones in the first constructor, value for value, but
            ' here they are not preceded by InitClass.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 1
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' InitVars is Friend, so only code in the same assembly can call it. It reads the Columns
        ''' collection and changes nothing but the dc fields, so calling it again simply repeats the
        ''' same lookups against whatever columns exist at that moment.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for an unknown name rather than throwing. A
            ' renamed or missing column therefore leaves bridator field Nothing, and the failure shows
            ' up only where the field is used. The lookup ignores case unless two columns differ
            ' only by case.
            Me.dcFLAG = MyBase.Columns("FLAG")
            ' Each line is independent of the others, so their order does not matter. One missing
            ' column affects only bridator own field.
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcCalcA = MyBase.Columns("CalcA")
            ' From here the A-numbered lookups follow the declaration order: A1ParIva, then
            ' DataFus, then the remaining A1 columns.
            Me.dcA1ParIva = MyBase.Columns("A1ParIva")
            Me.dcDataFus = MyBase.Columns("DataFus")
            Me.dcA1Bar = MyBase.Columns("A1Bar")
            Me.dcA1Bar2 = MyBase.Columns("A1Bar2")
            Me.dcA1ParIva2 = MyBase.Columns("A1ParIva2")
            Me.dcA1Cred = MyBase.Columns("A1Cred")
            Me.dcA2Codifica = MyBase.Columns("A2Codifica")
            Me.dcA2DesAtt = MyBase.Columns("A2DesAtt")
            Me.dcA3 = MyBase.Columns("A3")
            Me.dcA4c1 = MyBase.Columns("A4c1")
            Me.dcA4c2 = MyBase.Columns("A4c2")
            Me.dcA4ParIva = MyBase.Columns("A4ParIva")
            Me.dcA5Acqc1 = MyBase.Columns("A5Acqc1")
            Me.dcA5Acqc2 = MyBase.Columns("A5Acqc2")
            Me.dcA5Serc1 = MyBase.Columns("A5Serc1")
            Me.dcA5Serc2 = MyBase.Columns("A5Serc2")
            Me.dcA10 = MyBase.Columns("A10")
            Me.dcA11 = MyBase.Columns("A11")
            Me.dcA12Anno = MyBase.Columns("A12Anno")
            Me.dcA12Imp = MyBase.Columns("A12Imp")
            Me.dcA13 = MyBase.Columns("A13")
            Me.dcA14Bar = MyBase.Columns("A14Bar")
            Me.dcCalcA15 = MyBase.Columns("CalcA15")
            Me.dcA15 = MyBase.Columns("A15")
            Me.dcF31_Studi = MyBase.Columns("F31_Studi")
            Me.dcF32_Studi = MyBase.Columns("F32_Studi")
            Me.dcF33_Studi = MyBase.Columns("F33_Studi")
            Me.dcF35_StudiA = MyBase.Columns("F35_StudiA")
            Me.dcF35_StudiB = MyBase.Columns("F35_StudiB")
            Me.dcBarNoVG = MyBase.Columns("BarNoVG")
            Me.dcAttPrev = MyBase.Columns("AttPrev")
            Me.dcImpresaSociale = MyBase.Columns("ImpresaSociale")
            Me.dcStartup = MyBase.Columns("Startup")
            Me.dcScioglimento = MyBase.Columns("Scioglimento")
            Me.dcSoggNoObb = MyBase.Columns("SoggNoObb")
            Me.dcSituaz = MyBase.Columns("Situaz")
            Me.dcCausaEscl = MyBase.Columns("CausaEscl")
            Me.dcDisSocComodo = MyBase.Columns("DisSocComodo")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcSocNonOp = MyBase.Columns("SocNonOp")
            Me.dcFiller03 = MyBase.Columns("Filler03")
            Me.dcIrap = MyBase.Columns("Irap")
            Me.dcIVA = MyBase.Columns("IVA")
            Me.dcCasiPart = MyBase.Columns("CasiPart")
            ' The three Ac blocks and then the Med block are resolved in the same suffix order as
            ' their declarations. A column added to one block without a matching line here leaves
            ' its field Nothing.
            Me.dcAc1_GG = MyBase.Columns("Ac1_GG")
            Me.dcAc1_Beni = MyBase.Columns("Ac1_Beni")
            Me.dcAc1_ImmA10 = MyBase.Columns("Ac1_ImmA10")
            Me.dcAc1_ImmAb = MyBase.Columns("Ac1_ImmAb")
            Me.dcAc1_Imm = MyBase.Columns("Ac1_Imm")
            Me.dcAc1_Altre = MyBase.Columns("Ac1_Altre")
            Me.dcAc1_Ricavi = MyBase.Columns("Ac1_Ricavi")
            Me.dcAc1_IncRim = MyBase.Columns("Ac1_IncRim")
            Me.dcAc1_Prov = MyBase.Columns("Ac1_Prov")
            Me.dcAc1_Comuni = MyBase.Columns("Ac1_Comuni")
            Me.dcAc2_GG = MyBase.Columns("Ac2_GG")
            Me.dcAc2_Beni = MyBase.Columns("Ac2_Beni")
            Me.dcAc2_ImmA10 = MyBase.Columns("Ac2_ImmA10")
            Me.dcAc2_ImmAb = MyBase.Columns("Ac2_ImmAb")
            Me.dcAc2_Imm = MyBase.Columns("Ac2_Imm")
            Me.dcAc2_Altre = MyBase.Columns("Ac2_Altre")
            Me.dcAc2_Ricavi = MyBase.Columns("Ac2_Ricavi")
            Me.dcAc2_IncRim = MyBase.Columns("Ac2_IncRim")
            Me.dcAc2_Prov = MyBase.Columns("Ac2_Prov")
            Me.dcAc2_Comuni = MyBase.Columns("Ac2_Comuni")
            Me.dcAc3_GG = MyBase.Columns("Ac3_GG")
            Me.dcAc3_Beni = MyBase.Columns("Ac3_Beni")
            Me.dcAc3_ImmA10 = MyBase.Columns("Ac3_ImmA10")
            Me.dcAc3_ImmAb = MyBase.Columns("Ac3_ImmAb")
            Me.dcAc3_Imm = MyBase.Columns("Ac3_Imm")
            Me.dcAc3_Altre = MyBase.Columns("Ac3_Altre")
            Me.dcAc3_Ricavi = MyBase.Columns("Ac3_Ricavi")
            Me.dcAc3_IncRim = MyBase.Columns("Ac3_IncRim")
            Me.dcAc3_Prov = MyBase.Columns("Ac3_Prov")
            Me.dcAc3_Comuni = MyBase.Columns("Ac3_Comuni")
            Me.dcMed_Beni = MyBase.Columns("Med_Beni")
            Me.dcMed_ImmA10 = MyBase.Columns("Med_ImmA10")
            Me.dcMed_ImmAb = MyBase.Columns("Med_ImmAb")
            Me.dcMed_Imm = MyBase.Columns("Med_Imm")
            Me.dcMed_Altre = MyBase.Columns("Med_Altre")
            Me.dcMed_Ricavi = MyBase.Columns("Med_Ricavi")
            Me.dcMed_IncRim = MyBase.Columns("Med_IncRim")
            Me.dcMed_Prov = MyBase.Columns("Med_Prov")
            Me.dcMed_Comuni = MyBase.Columns("Med_Comuni")
            ' The S lookups run from S1_c1 to S6_c1 and then S7_c2 and S7_c3, matching the eight
            ' declared S fields.
            Me.dcS1_c1 = MyBase.Columns("S1_c1")
            Me.dcS2_c1 = MyBase.Columns("S2_c1")
            Me.dcS3_c1 = MyBase.Columns("S3_c1")
            Me.dcS4_c1 = MyBase.Columns("S4_c1")
            Me.dcS5_c1 = MyBase.Columns("S5_c1")
            Me.dcS6_c1 = MyBase.Columns("S6_c1")
            Me.dcS7_c2 = MyBase.Columns("S7_c2")
            Me.dcS7_c3 = MyBase.Columns("S7_c3")
            Me.dcRicPresIPerPrec = MyBase.Columns("RicPresIPerPrec")
            Me.dcRicPresIIPerPrec = MyBase.Columns("RicPresIIPerPrec")
            Me.dcNoAdeg = MyBase.Columns("NoAdeg")
            Me.dcNoAdegIPerPrec = MyBase.Columns("NoAdegIPerPrec")
            Me.dcNoAdegIIPerPrec = MyBase.Columns("NoAdegIIPerPrec")
            Me.dcVolAffPerCorr = MyBase.Columns("VolAffPerCorr")
            Me.dcVolAffIPerPrec = MyBase.Columns("VolAffIPerPrec")
            Me.dcVolAffIIPerPrec = MyBase.Columns("VolAffIIPerPrec")
            Me.dcRipSezVer = MyBase.Columns("RipSezVer")
            Me.dcFlag_VolAffPerCorr = MyBase.Columns("Flag_VolAffPerCorr")
            Me.dcTotVersCovid19 = MyBase.Columns("TotVersCovid19")
            Me.dcF24_Studi = MyBase.Columns("F24_Studi")
            Me.dcF25_Studi_c1 = MyBase.Columns("F25_Studi_c1")
            Me.dcF25_Studi_c2 = MyBase.Columns("F25_Studi_c2")
            Me.dcF25_Studi_c3 = MyBase.Columns("F25_Studi_c3")
            Me.dcF26_Studi = MyBase.Columns("F26_Studi")
            Me.dcF27_Studi = MyBase.Columns("F27_Studi")
            Me.dcA16c1 = MyBase.Columns("A16c1")
            Me.dcA16c2 = MyBase.Columns("A16c2")
            Me.dcA16c3 = MyBase.Columns("A16c3")
            Me.dcA16c4 = MyBase.Columns("A16c4")
            Me.dcA16c5 = MyBase.Columns("A16c5")
            Me.dcA16c6 = MyBase.Columns("A16c6")
            ' The lookups end with the three Sys_ columns. After this line each of the 126 fields
            ' has been reassigned, either to the column the collection currently holds under its
            ' name or to Nothing.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
