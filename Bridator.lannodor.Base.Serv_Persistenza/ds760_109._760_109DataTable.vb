Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_109
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_109DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields are set only by InitVars. They hold Nothing until it runs, and also when
        ''' the named column is missing.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Each field caches one DataColumn so that a row can be indexed with row(dcDatVar) rather
        ''' than row("DatVar"). Indexing by the column object skips the name search that the string
        ''' form would repeat on every read.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Calc_T, Calc_T4, Calc_T24, Calc_T86 and Calc_T_Minus share a prefix with other fields,
        ''' but each is a separate column with its own exact name. Nothing in this class links a
        ''' Calc_ field to the T field it sits next to.
        ''' </summary>
        Private dcCalc_T As DataColumn
        Private dcForzaDati As DataColumn
        Private dcT1DiCui As DataColumn
        Private dcT1 As DataColumn
        Private dcT2DiCui As DataColumn
        Private dcT2CostoRid As DataColumn
        Private dcT2CostoAff As DataColumn
        Private dcT2 As DataColumn
        Private dcT3Minusv As DataColumn
        Private dcT3 As DataColumn
        Private dcCalc_T4 As DataColumn
        Private dcT4 As DataColumn
        Private dcT4AltroC2 As DataColumn
        Private dcT4AltroC3 As DataColumn
        Private dcT5DiCui As DataColumn
        Private dcT5 As DataColumn
        Private dcT6 As DataColumn
        Private dcT7 As DataColumn
        Private dcT8 As DataColumn
        ''' <summary>
        ''' The declarations follow the same order as the assignments in InitVars, one for one.
        ''' Keeping the two lists aligned makes a missed or misspelled binding easy to spot by
        ''' reading them side by side.
        ''' </summary>
        Private dcT10 As DataColumn
        Private dcT11 As DataColumn
        Private dcT21DiCui As DataColumn
        Private dcT21DiCuiPart As DataColumn
        Private dcT21 As DataColumn
        Private dcT22CostoAff As DataColumn
        Private dcT22Bar As DataColumn
        Private dcT22DiCui As DataColumn
        Private dcT22DiCuiPart As DataColumn
        Private dcT22 As DataColumn
        Private dcT23Minusv As DataColumn
        Private dcT23 As DataColumn
        Private dcCalc_T24 As DataColumn
        Private dcT24 As DataColumn
        Private dcT24AltroC2 As DataColumn
        Private dcT24AltroC3 As DataColumn
        Private dcT24AltroC4 As DataColumn
        Private dcT25DiCui As DataColumn
        Private dcT25 As DataColumn
        Private dcT26 As DataColumn
        Private dcT27 As DataColumn
        Private dcT28 As DataColumn
        Private dcT29 As DataColumn
        Private dcT30 As DataColumn
        Private dcT31 As DataColumn
        Private dcT32Bar As DataColumn
        Private dcT32 As DataColumn
        Private dcT33Minusv As DataColumn
        Private dcT33 As DataColumn
        Private dcT34 As DataColumn
        Private dcT35DiCui As DataColumn
        Private dcT35 As DataColumn
        Private dcT36 As DataColumn
        Private dcT37 As DataColumn
        Private dcT38 As DataColumn
        Private dcT39 As DataColumn
        Private dcNumModSezIII As DataColumn
        Private dcT63Minusv As DataColumn
        Private dcT63Plusv As DataColumn
        Private dcT64_1 As DataColumn
        Private dcT64_2 As DataColumn
        Private dcT64_3 As DataColumn
        Private dcT64_4 As DataColumn
        Private dcT66Trust As DataColumn
        Private dcT66 As DataColumn
        Private dcT67 As DataColumn
        Private dcT81DiCui As DataColumn
        Private dcT81 As DataColumn
        Private dcT82DiCui As DataColumn
        Private dcT82 As DataColumn
        Private dcT83_Costo As DataColumn
        Private dcT83DiCui As DataColumn
        Private dcT83 As DataColumn
        Private dcT84DiCui As DataColumn
        Private dcT84 As DataColumn
        Private dcT85Minusv As DataColumn
        Private dcT85 As DataColumn
        Private dcCalc_T86 As DataColumn
        Private dcT86 As DataColumn
        Private dcT87 As DataColumn
        Private dcT87Trust As DataColumn
        Private dcT88 As DataColumn
        Private dcCalc_T_Minus As DataColumn
        ''' <summary>
        ''' The T92 to T96 blocks each declare nine fields with the same layout: four _EccNN_Ins
        ''' columns numbered 18 to 21, then c1 to c5. A column added to one block has to be declared
        ''' and bound separately for every block that should carry it.
        ''' </summary>
        Private dcT92_Ecc18_Ins As DataColumn
        Private dcT92_Ecc19_Ins As DataColumn
        Private dcT92_Ecc20_Ins As DataColumn
        Private dcT92_Ecc21_Ins As DataColumn
        Private dcT92c1 As DataColumn
        Private dcT92c2 As DataColumn
        Private dcT92c3 As DataColumn
        Private dcT92c4 As DataColumn
        Private dcT92c5 As DataColumn
        Private dcT93_Ecc18_Ins As DataColumn
        Private dcT93_Ecc19_Ins As DataColumn
        Private dcT93_Ecc20_Ins As DataColumn
        Private dcT93_Ecc21_Ins As DataColumn
        Private dcT93c1 As DataColumn
        Private dcT93c2 As DataColumn
        Private dcT93c3 As DataColumn
        Private dcT93c4 As DataColumn
        Private dcT93c5 As DataColumn
        Private dcT94_Ecc18_Ins As DataColumn
        Private dcT94_Ecc19_Ins As DataColumn
        Private dcT94_Ecc20_Ins As DataColumn
        Private dcT94_Ecc21_Ins As DataColumn
        Private dcT94c1 As DataColumn
        Private dcT94c2 As DataColumn
        Private dcT94c3 As DataColumn
        Private dcT94c4 As DataColumn
        Private dcT94c5 As DataColumn
        Private dcT95_Ecc18_Ins As DataColumn
        Private dcT95_Ecc19_Ins As DataColumn
        Private dcT95_Ecc20_Ins As DataColumn
        Private dcT95_Ecc21_Ins As DataColumn
        Private dcT95c1 As DataColumn
        Private dcT95c2 As DataColumn
        Private dcT95c3 As DataColumn
        Private dcT95c4 As DataColumn
        Private dcT95c5 As DataColumn
        Private dcT96_Ecc18_Ins As DataColumn
        Private dcT96_Ecc19_Ins As DataColumn
        Private dcT96_Ecc20_Ins As DataColumn
        Private dcT96_Ecc21_Ins As DataColumn
        Private dcT96c1 As DataColumn
        Private dcT96c2 As DataColumn
        Private dcT96c3 As DataColumn
        Private dcT96c4 As DataColumn
        Private dcT96c5 As DataColumn
        ''' <summary>
        ''' T103 breaks the block pattern above. It has one EccImpSost column and only c1 and c2, so
        ''' it cannot be handled as if it were a sixth block of nine.
        ''' </summary>
        Private dcT103EccImpSost As DataColumn
        Private dcT103c1 As DataColumn
        Private dcT103c2 As DataColumn
        Private dcT104 As DataColumn
        Private dcT104Trust As DataColumn
        Private dcNumModPartR As DataColumn
        ''' <summary>
        ''' The Rata names come in three sets: RataI_IS, RataII_2 and RataIII_2; the same three with
        ''' _2 appended; and the same three with _VIII appended. TotImpDaVers has a _VIII
        ''' counterpart but no _2 one.
        ''' </summary>
        Private dcRataI_IS As DataColumn
        Private dcTotImpDaVers As DataColumn
        Private dcProvenienza As DataColumn
        Private dcRataII_2 As DataColumn
        Private dcRataIII_2 As DataColumn
        Private dcRataI_IS_2 As DataColumn
        Private dcRataII_2_2 As DataColumn
        Private dcRataIII_2_2 As DataColumn
        Private dcNumModCrypto As DataColumn
        Private dcTotImpDaVers_VIII As DataColumn
        Private dcRataI_IS_VIII As DataColumn
        Private dcRataII_2_VIII As DataColumn
        Private dcRataIII_2_VIII As DataColumn
        ''' <summary>
        ''' The three Sys_ columns are declared last here and bound last in InitVars, which keeps
        ''' the order match between the two lists through to the end.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Friend limits construction of the table to code in the same assembly.
        ''' </summary>
        Friend Sub New()
            ' The string passed to the base becomes the DataTable's TableName. The class name has
            ' a leading underscore because a Visual Basic identifier cannot begin with a digit, so
            ' the type name and the table name differ by that one character.
            MyBase.New("760_109")
            ' Only this constructor calls InitClass, and it does so before the database settings
            ' are assigned.
            InitClass()
            ' These assignments run only after InitClass has returned. Any code reached from
            ' InitClass that reads these properties sees whatever they held before, not the values
            ' set here.
            NomeDatabase = "BNSTUDIO-2023"
            ' YearForDbUnico is a String, not a number. The same year also appears inside the
            ' database name on the line above, so changing one literal without the other leaves
            ' them out of step.
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from table. Bridator columns and rows are not copied and InitClass is
        ''' not run, so the new table stays empty until a schema is merged into it, as the
        ''' serialization constructor of ds760_109 does.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' If table is Nothing, reading TableName throws NullReferenceException before any
            ' property is set. The name is copied as it stands, so a source table with another
            ' name yields an instance with that name rather than "760_109".
            MyBase.New(table.TableName)
            ' These settings repeat those of the parameterless constructor. Keep the two lists
            ' identical, or a table rebuilt from a serialized schema would point at a different
            ' database or year than one built from scratch.
            NomeDatabase = "BNSTUDIO-2023"
            ' The year here is the same string literal as in the parameterless constructor and in
            ' the database name two lines up. All of these occurrences have to move together.
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. A name not found in Columns leaves bridator field Nothing,
        ''' so this must run after the columns exist and again whenever the table is rebuilt, as
        ''' after Clone or deserialization. A column renamed in the schema has to be renamed here
        ''' too.
        ''' </summary>
        Friend Sub InitVars()

            ' The string indexer of DataColumnCollection returns Nothing for an unknown name
            ' instead of throwing. A misspelled name here therefore fails silently, and the fault
            ' surfaces only later, where the Nothing field is used to read a row. The lookup
            ' ignores case unless two columns differ only by case. For example, a schema column
            ' named "flag" still binds to dcFLAG, but if the schema held both "Flag" and "FLAG",
            ' only the exact "FLAG" would match.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            ' Every assignment is an independent lookup that does not depend on any other.
            ' Reordering these lines changes nothing at run time; the order only mirrors the
            ' declarations.
            dcCalc_T = Me.Columns("Calc_T")
            dcForzaDati = Me.Columns("ForzaDati")
            dcT1DiCui = Me.Columns("T1DiCui")
            dcT1 = Me.Columns("T1")
            dcT2DiCui = Me.Columns("T2DiCui")
            dcT2CostoRid = Me.Columns("T2CostoRid")
            dcT2CostoAff = Me.Columns("T2CostoAff")
            dcT2 = Me.Columns("T2")
            dcT3Minusv = Me.Columns("T3Minusv")
            dcT3 = Me.Columns("T3")
            dcCalc_T4 = Me.Columns("Calc_T4")
            dcT4 = Me.Columns("T4")
            dcT4AltroC2 = Me.Columns("T4AltroC2")
            dcT4AltroC3 = Me.Columns("T4AltroC3")
            dcT5DiCui = Me.Columns("T5DiCui")
            dcT5 = Me.Columns("T5")
            dcT6 = Me.Columns("T6")
            dcT7 = Me.Columns("T7")
            dcT8 = Me.Columns("T8")
            dcT10 = Me.Columns("T10")
            dcT11 = Me.Columns("T11")
            ' Names such as T21DiCui and T21DiCuiPart are compared as whole strings, so one never
            ' binds to the other. Each must match its schema column exactly, apart from the case
            ' rule noted above.
            dcT21DiCui = Me.Columns("T21DiCui")
            dcT21DiCuiPart = Me.Columns("T21DiCuiPart")
            dcT21 = Me.Columns("T21")
            dcT22CostoAff = Me.Columns("T22CostoAff")
            dcT22Bar = Me.Columns("T22Bar")
            dcT22DiCui = Me.Columns("T22DiCui")
            dcT22DiCuiPart = Me.Columns("T22DiCuiPart")
            dcT22 = Me.Columns("T22")
            dcT23Minusv = Me.Columns("T23Minusv")
            dcT23 = Me.Columns("T23")
            dcCalc_T24 = Me.Columns("Calc_T24")
            dcT24 = Me.Columns("T24")
            dcT24AltroC2 = Me.Columns("T24AltroC2")
            dcT24AltroC3 = Me.Columns("T24AltroC3")
            dcT24AltroC4 = Me.Columns("T24AltroC4")
            dcT25DiCui = Me.Columns("T25DiCui")
            dcT25 = Me.Columns("T25")
            dcT26 = Me.Columns("T26")
            dcT27 = Me.Columns("T27")
            dcT28 = Me.Columns("T28")
            dcT29 = Me.Columns("T29")
            dcT30 = Me.Columns("T30")
            dcT31 = Me.Columns("T31")
            dcT32Bar = Me.Columns("T32Bar")
            dcT32 = Me.Columns("T32")
            dcT33Minusv = Me.Columns("T33Minusv")
            dcT33 = Me.Columns("T33")
            dcT34 = Me.Columns("T34")
            dcT35DiCui = Me.Columns("T35DiCui")
            dcT35 = Me.Columns("T35")
            dcT36 = Me.Columns("T36")
            dcT37 = Me.Columns("T37")
            dcT38 = Me.Columns("T38")
            dcT39 = Me.Columns("T39")
            ' NumModSezIII is looked up the same way as the numeric T columns. The indexer only
            ' checks the name; the column's data type plays no part in the binding.
            dcNumModSezIII = Me.Columns("NumModSezIII")
            dcT63Minusv = Me.Columns("T63Minusv")
            dcT63Plusv = Me.Columns("T63Plusv")
            dcT64_1 = Me.Columns("T64_1")
            dcT64_2 = Me.Columns("T64_2")
            dcT64_3 = Me.Columns("T64_3")
            dcT64_4 = Me.Columns("T64_4")
            dcT66Trust = Me.Columns("T66Trust")
            dcT66 = Me.Columns("T66")
            dcT67 = Me.Columns("T67")
            dcT81DiCui = Me.Columns("T81DiCui")
            dcT81 = Me.Columns("T81")
            dcT82DiCui = Me.Columns("T82DiCui")
            dcT82 = Me.Columns("T82")
            dcT83_Costo = Me.Columns("T83_Costo")
            dcT83DiCui = Me.Columns("T83DiCui")
            dcT83 = Me.Columns("T83")
            dcT84DiCui = Me.Columns("T84DiCui")
            dcT84 = Me.Columns("T84")
            dcT85Minusv = Me.Columns("T85Minusv")
            dcT85 = Me.Columns("T85")
            dcCalc_T86 = Me.Columns("Calc_T86")
            dcT86 = Me.Columns("T86")
            dcT87 = Me.Columns("T87")
            dcT87Trust = Me.Columns("T87Trust")
            dcT88 = Me.Columns("T88")
            dcCalc_T_Minus = Me.Columns("Calc_T_Minus")
            ' Each of the five blocks from T92 to T96 binds nine names. If one name is absent from
            ' the schema, only that one field stays Nothing; the other eight in the block and
            ' every other block still bind normally.
            dcT92_Ecc18_Ins = Me.Columns("T92_Ecc18_Ins")
            dcT92_Ecc19_Ins = Me.Columns("T92_Ecc19_Ins")
            dcT92_Ecc20_Ins = Me.Columns("T92_Ecc20_Ins")
            dcT92_Ecc21_Ins = Me.Columns("T92_Ecc21_Ins")
            dcT92c1 = Me.Columns("T92c1")
            dcT92c2 = Me.Columns("T92c2")
            dcT92c3 = Me.Columns("T92c3")
            dcT92c4 = Me.Columns("T92c4")
            dcT92c5 = Me.Columns("T92c5")
            dcT93_Ecc18_Ins = Me.Columns("T93_Ecc18_Ins")
            dcT93_Ecc19_Ins = Me.Columns("T93_Ecc19_Ins")
            dcT93_Ecc20_Ins = Me.Columns("T93_Ecc20_Ins")
            dcT93_Ecc21_Ins = Me.Columns("T93_Ecc21_Ins")
            dcT93c1 = Me.Columns("T93c1")
            dcT93c2 = Me.Columns("T93c2")
            dcT93c3 = Me.Columns("T93c3")
            dcT93c4 = Me.Columns("T93c4")
            dcT93c5 = Me.Columns("T93c5")
            dcT94_Ecc18_Ins = Me.Columns("T94_Ecc18_Ins")
            dcT94_Ecc19_Ins = Me.Columns("T94_Ecc19_Ins")
            dcT94_Ecc20_Ins = Me.Columns("T94_Ecc20_Ins")
            dcT94_Ecc21_Ins = Me.Columns("T94_Ecc21_Ins")
            dcT94c1 = Me.Columns("T94c1")
            dcT94c2 = Me.Columns("T94c2")
            dcT94c3 = Me.Columns("T94c3")
            dcT94c4 = Me.Columns("T94c4")
            dcT94c5 = Me.Columns("T94c5")
            dcT95_Ecc18_Ins = Me.Columns("T95_Ecc18_Ins")
            dcT95_Ecc19_Ins = Me.Columns("T95_Ecc19_Ins")
            dcT95_Ecc20_Ins = Me.Columns("T95_Ecc20_Ins")
            dcT95_Ecc21_Ins = Me.Columns("T95_Ecc21_Ins")
            dcT95c1 = Me.Columns("T95c1")
            dcT95c2 = Me.Columns("T95c2")
            dcT95c3 = Me.Columns("T95c3")
            dcT95c4 = Me.Columns("T95c4")
            dcT95c5 = Me.Columns("T95c5")
            dcT96_Ecc18_Ins = Me.Columns("T96_Ecc18_Ins")
            dcT96_Ecc19_Ins = Me.Columns("T96_Ecc19_Ins")
            dcT96_Ecc20_Ins = Me.Columns("T96_Ecc20_Ins")
            dcT96_Ecc21_Ins = Me.Columns("T96_Ecc21_Ins")
            dcT96c1 = Me.Columns("T96c1")
            dcT96c2 = Me.Columns("T96c2")
            dcT96c3 = Me.Columns("T96c3")
            dcT96c4 = Me.Columns("T96c4")
            dcT96c5 = Me.Columns("T96c5")
            ' T103EccImpSost, T103c1 and T103c2 are the only T103 bindings. Any further T103
            ' column in the schema stays reachable only by name until a field and a line here are
            ' added for it.
            dcT103EccImpSost = Me.Columns("T103EccImpSost")
            dcT103c1 = Me.Columns("T103c1")
            dcT103c2 = Me.Columns("T103c2")
            dcT104 = Me.Columns("T104")
            dcT104Trust = Me.Columns("T104Trust")
            dcNumModPartR = Me.Columns("NumModPartR")
            ' RataII_2 and RataII_2_2 are distinct columns, as are RataII_2 and RataII_2_VIII. A
            ' suffix left off when editing one of these lines binds the field to the wrong column
            ' of the set without raising any error.
            dcRataI_IS = Me.Columns("RataI_IS")
            dcTotImpDaVers = Me.Columns("TotImpDaVers")
            ' Provenienza sits in the middle of the Rata and total bindings in both lists. Keep it
            ' there when lines are moved, so the declarations and these assignments stay side by
            ' side.
            dcProvenienza = Me.Columns("Provenienza")
            dcRataII_2 = Me.Columns("RataII_2")
            dcRataIII_2 = Me.Columns("RataIII_2")
            dcRataI_IS_2 = Me.Columns("RataI_IS_2")
            dcRataII_2_2 = Me.Columns("RataII_2_2")
            dcRataIII_2_2 = Me.Columns("RataIII_2_2")
            dcNumModCrypto = Me.Columns("NumModCrypto")
            dcTotImpDaVers_VIII = Me.Columns("TotImpDaVers_VIII")
            dcRataI_IS_VIII = Me.Columns("RataI_IS_VIII")
            dcRataII_2_VIII = Me.Columns("RataII_2_VIII")
            dcRataIII_2_VIII = Me.Columns("RataIII_2_VIII")
            ' Running InitVars again only repeats every lookup and overwrites each field with a
            ' fresh result. Calling it a second time after a rebuild therefore gives the same
            ' bindings as calling it once.
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
