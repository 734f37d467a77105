Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140DataTable
        Inherits DataTableBase

#Region " Column Var "

        ''' <summary>
        ''' Builds every column of the table in one pass and finishes with the unique key. Column
        ''' ordinals follow the order of the Columns.Add calls. Inserting a block in the middle
        ''' shifts the ordinal of every later column, while appending at the end leaves existing
        ''' ordinals where they are. The method must run once per table instance: a second run would
        ''' add names already present, and Columns.Add would throw a DuplicateNameException. No
        ''' column gets an expression (the third constructor argument is Nothing), so every value,
        ''' totals included, is stored as set and never recomputed by the table. MappingType.Element
        ''' makes each column a child element, not an attribute, when the table is written as XML.
        ''' </summary>
        Private Sub InitClass()


            ' FLAG and the other one-character string columns accept zero or one character; a
            ' two-character value is rejected on assignment. An empty string and DBNull are both
            ' allowed, and they are different values.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit is checked against the string's Length, which counts UTF-16 code units. A
            ' character outside the Basic Multilingual Plane is stored as a surrogate pair of two
            ' units, so it is rejected here even though it shows as one character. The check runs
            ' when a value is put into a row.
            dcFLAG.MaxLength = 1
            ' Columns.Add attaches this exact DataColumn object to the table. dcFLAG and
            ' Me.Columns("FLAG") are then the same object, so a property changed through one is
            ' seen through the other. While the object belongs to this table, adding it to a
            ' second table throws an ArgumentException. Every later block repeats this step:
            ' create the column into its field, then add that field.
            Me.Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain strings limited to 6 and 4 characters. The table checks
            ' only the length, not the content, so any text within that length is stored as given.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Spaces count toward the length and nothing is trimmed. "ABC" followed by three
            ' spaces is six characters and fits. The same text with a fourth space is seven
            ' characters and is rejected when it is assigned to a row.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' OraVar follows the same length-only rule with a limit of 4: "1234" fits and "12345"
            ' is rejected. DatVar and OraVar are separate columns, so setting one never fills or
            ' checks the other. Both start as DBNull in a new row.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit has the same one-character limit as FLAG, but the two are not linked. The
            ' table does not require either one to be set when the other is, and it does not
            ' compare their values.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first key part. MaxLength counts characters: "ABCD" fits, but
            ' "ABCDE" is rejected with an ArgumentException on assignment rather than being
            ' truncated.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties. It creates no constraint and
            ' has no effect on row validation; uniqueness comes solely from the constraint added
            ' at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is added fifth, four places after FLAG. The unique constraint at the end
            ' of the method reaches this column through the dcChiavePadre object, not through its
            ' position. Moving this block earlier or later therefore changes ordinals but leaves
            ' the key intact.
            Me.Columns.Add(dcChiavePadre)

            ' The key is held in separate columns rather than in one joined string, so each part
            ' is compared on its own. "AB" with "CDE" and "ABC" with "DE" are two different keys,
            ' although both read "ABCDE" when joined. Both pairs also fit the limits of 4 and 3
            ' characters.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom is the second key part and, like ChiavePadre, carries the "PK" mark.
            ' With MaxLength 3, "ABCD" is rejected on assignment.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' Each column has its own ExtendedProperties collection, so the "PK" entry here does
            ' not clash with the same key on ChiavePadre. Adding "PK" a second time to this same
            ' column would throw an ArgumentException. When a schema is written as XML, extended
            ' properties travel with it as msprop attributes.
            Me.Columns.Add(dcChiaveCustom)

            ' Calc_PN is Int16, unlike the Int64 amounts that follow. It holds -32768 to 32767;
            ' assigning 40000 is rejected with an exception instead of wrapping.
            dcCalc_PN = New DataColumn("Calc_PN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A value read from Calc_PN comes back as a boxed Int16 (Short). CShort, CInt and
            ' Convert.ToInt32 all convert it. DirectCast to Integer fails at run time, because the
            ' box holds a Short. On the way in, an Integer such as 100 is converted to Int16; only
            ' values outside the Int16 range fail.
            Me.Columns.Add(dcCalc_PN)

            ' From here on, the amount columns are Int64 with no MaxLength, no default and
            ' AllowDBNull left True. A new row therefore holds DBNull in each of them, not 0, so
            ' readers must test for DBNull before converting. Int64 stores whole numbers only, so
            ' no fractional part can be kept.
            dcPN1DivMan = New DataColumn("PN1DivMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CLng(row("PN1DivMan")) on a fresh row throws an InvalidCastException, because the
            ' value is DBNull.Value. row.IsNull(dcPN1DivMan) makes the test with the column object
            ' held in this field, without a name lookup. A stored 0 and DBNull are different
            ' states: IsNull returns False for 0.
            Me.Columns.Add(dcPN1DivMan)

            dcPN1Div = New DataColumn("PN1Div", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1DivMan and PN1Div are independent columns whose names differ only by the Man
            ' suffix. PN1LeggeMan and PN1Legge below are another such pair. Setting one column of
            ' a pair leaves the other unchanged, and no rule compares them.
            Me.Columns.Add(dcPN1Div)

            dcPN1LeggeMan = New DataColumn("PN1LeggeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1LeggeMan)

            dcPN1Legge = New DataColumn("PN1Legge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1Legge)

            dcPN1Lib = New DataColumn("PN1Lib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1Lib is the last of the five columns added just before PN1. A name test such as
            ' StartsWith("PN1") matches these five and PN1 itself. It also matches PN10Ace, PN11,
            ' PN12, PN13, PN14 and every later PN1_S_ and PN1_E_ column, so filtering by that
            ' prefix picks up far more than this group.
            Me.Columns.Add(dcPN1Lib)

            ' PN1 is a stored column, not an expression over the PN1 parts above it. If a part
            ' changes, PN1 keeps bridator old value until code sets it again.
            dcPN1 = New DataColumn("PN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1)

            dcPN2 = New DataColumn("PN2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN2, PN3 and PN4 are single stored values. Later columns such as PN3daRF and
            ' PN4StartUp are not tied to them. Neither are PN2_Ires, PN3_Ires and PN4_Ires in the
            ' _Ires block.
            Me.Columns.Add(dcPN2)

            dcPN3 = New DataColumn("PN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3)

            dcPN4 = New DataColumn("PN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4)

            dcPN5_AltriCre = New DataColumn("PN5_AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN5_AltriCre is added immediately before PN5, so its ordinal is one lower. Code that
            ' reads these two by position rather than by name relies on that adjacency. Inserting
            ' a column between them shifts PN5 by one.
            Me.Columns.Add(dcPN5_AltriCre)

            dcPN5 = New DataColumn("PN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5)

            dcPN6TotAltri = New DataColumn("PN6TotAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each Tot/Quo pair in PN6 and PN7 holds two free values. A row with PN6TotAltri at
            ' 100 and PN6QuoAltri at 150 is accepted as given, because no constraint compares
            ' them. The same applies to PN6AltreImp and PN6QuoAltreImp, and to PN7TotAltri and
            ' PN7QuoAltri.
            Me.Columns.Add(dcPN6TotAltri)

            dcPN6QuoAltri = New DataColumn("PN6QuoAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6QuoAltri)

            dcPN6AltreImp = New DataColumn("PN6AltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6AltreImp)

            dcPN6QuoAltreImp = New DataColumn("PN6QuoAltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6QuoAltreImp)

            dcPN6c1 = New DataColumn("PN6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN6c1 to PN6c4 form a run of four numbered names. A loop reading row("PN6c" & i) for
            ' i from 1 to 4 reaches each of them. At i = 5 it throws an ArgumentException, because
            ' the DataRow indexer rejects a name the table does not have.
            Me.Columns.Add(dcPN6c1)

            dcPN6c2 = New DataColumn("PN6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6c2)

            dcPN6c3 = New DataColumn("PN6c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6c3)

            dcPN6c4 = New DataColumn("PN6c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6c4)

            dcPN7TotAltri = New DataColumn("PN7TotAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7TotAltri)

            dcPN7QuoAltri = New DataColumn("PN7QuoAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7QuoAltri)

            dcPN7c1 = New DataColumn("PN7c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN7 has only two numbered columns, PN7c1 and PN7c2. The same kind of loop must stop
            ' at 2 here, since "PN7c3" is not a column.
            Me.Columns.Add(dcPN7c1)

            dcPN7c2 = New DataColumn("PN7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7c2)

            dcPN7_QuotaAbr = New DataColumn("PN7_QuotaAbr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_QuotaAbr)

            dcPN7_Abruzzo = New DataColumn("PN7_Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN7_QuotaAbr and PN7_Abruzzo put an underscore after PN7. A name test for "PN7c" or
            ' "PN7Tot" therefore does not match them, although they sit in the same run.
            Me.Columns.Add(dcPN7_Abruzzo)

            dcPN8AltreRit = New DataColumn("PN8AltreRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8AltreRit)

            ' PN8AltreRit sits immediately before PN8 and is stored separately from it. Changing
            ' one leaves the other as it was.
            dcPN8 = New DataColumn("PN8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8)

            dcPN9c1 = New DataColumn("PN9c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN9c1 to PN9c3 are added here, but PN9c4 is added near the end of the method. A name
            ' loop "PN9c" & i for i from 1 to 4 reaches all four. A walk by ordinal that starts at
            ' PN9c1 reaches only three before it meets PN10Ace.
            Me.Columns.Add(dcPN9c1)

            dcPN9c2 = New DataColumn("PN9c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9c2)

            dcPN9c3 = New DataColumn("PN9c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9c3)

            dcPN10Ace = New DataColumn("PN10Ace", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The PN10 run has eight columns in a row, from PN10Ace to PN10RecACEInn. Four more
            ' with the PN10Da prefix and six PN10_E_ columns are added elsewhere. The PN10 names
            ' are therefore spread over three places in the column order.
            Me.Columns.Add(dcPN10Ace)

            dcPN10Trust = New DataColumn("PN10Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10Trust)

            dcPN10StartUp = New DataColumn("PN10StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN10StartUp and the next column, PN10StartUpRes, share a prefix.
            ' StartsWith("PN10StartUp") matches both, so an exact name is needed to reach just one
            ' of them.
            Me.Columns.Add(dcPN10StartUp)

            dcPN10StartUpRes = New DataColumn("PN10StartUpRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10StartUpRes)

            dcPN10PlusDet = New DataColumn("PN10PlusDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10PlusDet)

            dcPN10CampioneIta = New DataColumn("PN10CampioneIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10CampioneIta)

            dcPN10ZES = New DataColumn("PN10ZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10ZES)

            dcPN10RecACEInn = New DataColumn("PN10RecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10RecACEInn)

            dcPN11DaUnico = New DataColumn("PN11DaUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN11DaUnico and PN11DaRV are added before PN11 and are stored apart from it. The
            ' table does not fill PN11 from them or check PN11 against them.
            Me.Columns.Add(dcPN11DaUnico)

            dcPN11DaRV = New DataColumn("PN11DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN11DaRV)

            dcPN11 = New DataColumn("PN11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN11)

            dcPN12 = New DataColumn("PN12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN12)

            dcPN13 = New DataColumn("PN13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN13)

            dcPN14 = New DataColumn("PN14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN14)

            dcImpSosRQ = New DataColumn("ImpSosRQ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpSosRQ, CreIresRQ and EccIresRQ share the RQ ending but are independent Int64
            ' values. They are also unrelated to the S_EccIres columns added later, despite the
            ' similar names.
            Me.Columns.Add(dcImpSosRQ)

            dcCreIresRQ = New DataColumn("CreIresRQ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreIresRQ)

            dcEccIresRQ = New DataColumn("EccIresRQ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccIresRQ)

            ' TotCred_IV, TotRed_V, TotImp_V, TotNaz_VI and TotEst_VI are stored like every other
            ' column. The table keeps no link between them and the values they total.
            dcTotCred_IV = New DataColumn("TotCred_IV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCred_IV)

            dcTotRed_V = New DataColumn("TotRed_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRed_V)

            dcTotImp_V = New DataColumn("TotImp_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImp_V)

            dcTotNaz_VI = New DataColumn("TotNaz_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotNaz_VI)

            dcTotEst_VI = New DataColumn("TotEst_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEst_VI)

            dcPN31c1 = New DataColumn("PN31c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN31c1 to PN31c4 begin with "PN3". StartsWith("PN3") therefore matches them along
            ' with PN3daRF, PN3Flag and the PN3 _Ires columns. A test on "PN31" separates them,
            ' while "PN3c" matches no column in this table.
            Me.Columns.Add(dcPN31c1)

            dcPN31c2 = New DataColumn("PN31c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN31c2)

            dcPN31c3 = New DataColumn("PN31c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN31c3)

            dcPN31c4 = New DataColumn("PN31c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN31c4)

            ' The NumMod columns are Int16 and share Calc_PN's -32768 to 32767 range; a count
            ' above 32767 is rejected on assignment.
            dcNumMod_IV = New DataColumn("NumMod_IV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMod_IV to NumMod_VII use the same Roman-numeral endings as TotCred_IV, TotRed_V,
            ' TotImp_V, TotNaz_VI and TotEst_VI, but only NumMod_VII ends in _VII. Values read
            ' back as boxed Int16, so the reading rule given at Calc_PN applies here too.
            Me.Columns.Add(dcNumMod_IV)

            dcNumMod_V = New DataColumn("NumMod_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_V)

            dcNumMod_VI = New DataColumn("NumMod_VI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VI)

            dcNumMod_VII = New DataColumn("NumMod_VII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VII)

            dcPN1_S_daRF63 = New DataColumn("PN1_S_daRF63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _S_ columns start here, and the _E_ columns start at PN1_E_daRA_Dom. Many names
            ' differ only in that letter, such as PN6_S_daRF and PN6_E_daRF, or PN8_S_daRF and
            ' PN8_E_daRF. Typing the wrong letter lands on another real column without any error,
            ' so the mistake shows up only in the values.
            Me.Columns.Add(dcPN1_S_daRF63)

            dcPN1_S_daRF66 = New DataColumn("PN1_S_daRF66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRF66)

            dcPN1_S_daRN1 = New DataColumn("PN1_S_daRN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRN1)

            dcPN1_S_daRN6 = New DataColumn("PN1_S_daRN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_S_daRN6 closes this PN1_S run. PN1_S_daRN1c1 and PN1_S_daRS113c16 are added much
            ' later, so the PN1_S names do not form one block.
            Me.Columns.Add(dcPN1_S_daRN6)

            dcPN2_S_daRF63 = New DataColumn("PN2_S_daRF63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN2_S_daRF63 is the only PN2_S column. Its sole name-mate is PN2_S_daRF63_Ires in
            ' the _Ires block.
            Me.Columns.Add(dcPN2_S_daRF63)

            dcPN3daRF = New DataColumn("PN3daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN3daRF and PN3daRS have no S or E letter after PN3, unlike PN5_S_daRF. A search for
            ' "_S_" does not find them, although they sit among the _S_ columns.
            Me.Columns.Add(dcPN3daRF)

            dcPN3daRS = New DataColumn("PN3daRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3daRS)

            ' PN3Flag is Int16 among Int64 neighbours. The value read from the row is a boxed
            ' Int16, so a DirectCast to Long fails at run time.
            dcPN3Flag = New DataColumn("PN3Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3Flag)

            dcPN3PerdLim = New DataColumn("PN3PerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN3PerdLim and PN3PerdPiena are added here, while PN3daRSPiena is added much later,
            ' after the _Ires block. A test for names ending in "Piena" matches PN3PerdPiena,
            ' PN3daRSPiena and the _Ires forms of PN3PerdPiena and PN3daRSPiena, which sit far
            ' apart.
            Me.Columns.Add(dcPN3PerdLim)

            dcPN3PerdPiena = New DataColumn("PN3PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3PerdPiena)

            dcPN4StartUp = New DataColumn("PN4StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' These are the four PN4 part columns. Contains("TerzoSettore") matches
            ' PN4TerzoSettore, PN4TerzoSettore_Ires, PN2_E_TerzoSettore and PN2_E_TerzoSettore_I,
            ' so a test on that word alone mixes PN2 and PN4 columns.
            Me.Columns.Add(dcPN4StartUp)

            dcPN4ACE = New DataColumn("PN4ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4ACE)

            dcPN4TerzoSettore = New DataColumn("PN4TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4TerzoSettore)

            dcPN4DiCui = New DataColumn("PN4DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4DiCui)

            dcPN5_S_daCE26 = New DataColumn("PN5_S_daCE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN5_S has three columns (daCE26, daRS, daRF), while PN5_E later has six. Swapping
            ' _S_ for _E_ in a name here gives an existing column only for daRF.
            Me.Columns.Add(dcPN5_S_daCE26)

            dcPN5_S_daRS = New DataColumn("PN5_S_daRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_S_daRS)

            dcPN5_S_daRF = New DataColumn("PN5_S_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_S_daRF)

            dcPN6_S_daRF = New DataColumn("PN6_S_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The PN6_S columns come in da/Quo pairs. Replacing "_da" with "_Quo" turns PN6_S_daRF
            ' into PN6_S_QuoRF and PN6_S_daRF68c8 into PN6_S_QuoRF68c8. Four more pairs of the
            ' same shape (RH18, RL4c3, RH23, RL4c9) are added after ForzaDati, so this group is
            ' split across two places.
            Me.Columns.Add(dcPN6_S_daRF)

            dcPN6_S_QuoRF = New DataColumn("PN6_S_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRF)

            dcPN6_S_daRF68c8 = New DataColumn("PN6_S_daRF68c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_daRF68c8)

            dcPN6_S_QuoRF68c8 = New DataColumn("PN6_S_QuoRF68c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRF68c8)

            dcPN7_S_daRF = New DataColumn("PN7_S_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN7_S_daRF and PN7_S_QuoRF follow the same da/Quo pattern as PN6_S. The table still
            ' keeps the two values unlinked.
            Me.Columns.Add(dcPN7_S_daRF)

            dcPN7_S_QuoRF = New DataColumn("PN7_S_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_S_QuoRF)

            dcPN8_S_daRF68 = New DataColumn("PN8_S_daRF68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three PN8_S columns (daRF68, daRF, daRS108) have no Quo partners. The "_da" to
            ' "_Quo" rename gives names that are not columns here, and a lookup by such a name
            ' throws an ArgumentException.
            Me.Columns.Add(dcPN8_S_daRF68)

            dcPN8_S_daRF = New DataColumn("PN8_S_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_S_daRF)

            dcPN8_S_daRS108 = New DataColumn("PN8_S_daRS108", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_S_daRS108)

            dcPN9_S_daRK17 = New DataColumn("PN9_S_daRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN9_S adds four source columns and then four Quo columns in the same order: RK17,
            ' RK, ImpVers, RF. The "_da" to "_Quo" rename works for three of them. PN9_S_ImpVers
            ' contains no "_da", so its partner PN9_S_QuoImpVers has to be named directly.
            Me.Columns.Add(dcPN9_S_daRK17)

            dcPN9_S_daRK = New DataColumn("PN9_S_daRK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_daRK)

            dcPN9_S_ImpVers = New DataColumn("PN9_S_ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_ImpVers)

            dcPN9_S_daRF = New DataColumn("PN9_S_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_daRF)

            dcPN9_S_QuoRK17 = New DataColumn("PN9_S_QuoRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_QuoRK17)

            dcPN9_S_QuoRK = New DataColumn("PN9_S_QuoRK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_QuoRK)

            dcPN9_S_QuoRF = New DataColumn("PN9_S_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_QuoRF)

            dcPN9_S_QuoImpVers = New DataColumn("PN9_S_QuoImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_QuoImpVers)

            dcPN1_E_daRA_Dom = New DataColumn("PN1_E_daRA_Dom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The daRA amount is split into three columns here (_Dom, _Agr, _Tot), while the _Ires
            ' block has the single PN1_E_daRA_Ires. The table does not compute _Tot from the other
            ' two and does not link any of them to the _Ires column.
            Me.Columns.Add(dcPN1_E_daRA_Dom)

            dcPN1_E_daRA_Agr = New DataColumn("PN1_E_daRA_Agr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRA_Agr)

            dcPN1_E_daRA_Tot = New DataColumn("PN1_E_daRA_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRA_Tot)

            dcPN1_E_daRB = New DataColumn("PN1_E_daRB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRB)

            dcPN1_E_daRC = New DataColumn("PN1_E_daRC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRC)

            dcPN1_E_daRD = New DataColumn("PN1_E_daRD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRD)

            dcPN1_E_daRE = New DataColumn("PN1_E_daRE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRE)

            dcPN1_E_daRF = New DataColumn("PN1_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRF)

            dcPN1_E_daRG = New DataColumn("PN1_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRG)

            dcPN1_E_daRH = New DataColumn("PN1_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRH)

            dcPN1_E_daRL_I = New DataColumn("PN1_E_daRL_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRL_I)

            dcPN1_E_daRL_II = New DataColumn("PN1_E_daRL_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRL_II)

            dcPN1_E_daRT36 = New DataColumn("PN1_E_daRT36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Ires block has PN1_E_daRT36_Ires and PN1_E_daRT43_Ires. PN1_E_daRT87 therefore
            ' has no _Ires column with the same base name, and PN1_E_daRT43_Ires has no column
            ' without the suffix.
            Me.Columns.Add(dcPN1_E_daRT36)

            dcPN1_E_daRT87 = New DataColumn("PN1_E_daRT87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRT87)

            dcPN1_E_daRHPart = New DataColumn("PN1_E_daRHPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_E_daRHPart starts with "PN1_E_daRH", so StartsWith("PN1_E_daRH") matches it as
            ' well as PN1_E_daRH. An exact name keeps the two apart.
            Me.Columns.Add(dcPN1_E_daRHPart)

            dcPN1_E_daRN13 = New DataColumn("PN1_E_daRN13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRN13)

            dcPN1_E_Rimb = New DataColumn("PN1_E_Rimb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_E_Rimb, PN1_E_StartUp and PN1_E_ACE carry no "da" after the _E_ marker. A search
            ' for "_E_da" skips them, although they belong to this PN1_E run.
            Me.Columns.Add(dcPN1_E_Rimb)

            dcPN1_E_StartUp = New DataColumn("PN1_E_StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_StartUp)

            dcPN1_E_ACE = New DataColumn("PN1_E_ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_ACE)

            dcPN2_E_daRS31 = New DataColumn("PN2_E_daRS31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Ires block has PN2_E_daRS32_Ires, not PN2_E_daRS31_Ires. Appending "_Ires" to
            ' this name gives a name the table rejects with an ArgumentException.
            Me.Columns.Add(dcPN2_E_daRS31)

            dcPN2_E_TerzoSettore = New DataColumn("PN2_E_TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN2_E_TerzoSettore)

            dcPN5_E_daRF = New DataColumn("PN5_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN5_E has six columns: daRF, daRG, daRL, daS_F, daS_G and daCE. The names daS_F and
            ' daS_G contain an extra underscore, so splitting a name on "_" yields more pieces for
            ' them than for the others.
            Me.Columns.Add(dcPN5_E_daRF)

            dcPN5_E_daRG = New DataColumn("PN5_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_E_daRG)

            dcPN5_E_daRL = New DataColumn("PN5_E_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_E_daRL)

            dcPN5_E_daS_F = New DataColumn("PN5_E_daS_F", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_E_daS_F)

            dcPN5_E_daS_G = New DataColumn("PN5_E_daS_G", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_E_daS_G)

            dcPN5_E_daCE = New DataColumn("PN5_E_daCE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN5_E_daCE)

            dcPN6_E_daRF = New DataColumn("PN6_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN6_E adds five source columns (RF, RG, RL, RH, AltriFondi) and then five Quo
            ' columns. The "_da" to "_Quo" rename gives the partner for the first four.
            ' PN6_E_AltriFondi contains no "da", and its partner is PN6_E_QuoAltriF. A lookup of
            ' "PN6_E_QuoAltriFondi" throws an ArgumentException.
            Me.Columns.Add(dcPN6_E_daRF)

            dcPN6_E_daRG = New DataColumn("PN6_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRG)

            dcPN6_E_daRL = New DataColumn("PN6_E_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRL)

            dcPN6_E_daRH = New DataColumn("PN6_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRH)

            dcPN6_E_AltriFondi = New DataColumn("PN6_E_AltriFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_AltriFondi)

            dcPN6_E_QuoRF = New DataColumn("PN6_E_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRF)

            dcPN6_E_QuoRG = New DataColumn("PN6_E_QuoRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRG)

            dcPN6_E_QuoRL = New DataColumn("PN6_E_QuoRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRL)

            dcPN6_E_QuoRH = New DataColumn("PN6_E_QuoRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRH)

            dcPN6_E_QuoAltriF = New DataColumn("PN6_E_QuoAltriF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoAltriF)

            dcPN6_E_daRF66c7 = New DataColumn("PN6_E_daRF66c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The suffixed set pairs daRF66c7, daRG34c7, daRL4c9 and daRH23c1 with Quo columns
            ' that keep the same suffix. AltriFondic3, however, is paired by position with
            ' QuoAltriFc4, so for that pair both the word and the c number differ.
            Me.Columns.Add(dcPN6_E_daRF66c7)

            dcPN6_E_daRG34c7 = New DataColumn("PN6_E_daRG34c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRG34c7)

            dcPN6_E_daRL4c9 = New DataColumn("PN6_E_daRL4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRL4c9)

            dcPN6_E_daRH23c1 = New DataColumn("PN6_E_daRH23c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_daRH23c1)

            dcPN6_E_AltriFondic3 = New DataColumn("PN6_E_AltriFondic3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_AltriFondic3)

            dcPN6_E_QuoRF66c7 = New DataColumn("PN6_E_QuoRF66c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRF66c7)

            dcPN6_E_QuoRG34c7 = New DataColumn("PN6_E_QuoRG34c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRG34c7)

            dcPN6_E_QuoRL4c9 = New DataColumn("PN6_E_QuoRL4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRL4c9)

            dcPN6_E_QuoRH23c1 = New DataColumn("PN6_E_QuoRH23c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoRH23c1)

            dcPN6_E_QuoAltriFc4 = New DataColumn("PN6_E_QuoAltriFc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_E_QuoAltriFc4)

            dcPN7_E_daRF = New DataColumn("PN7_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN7_E has four source and four Quo columns (RF, RG, RL, RH), and the "_da" to "_Quo"
            ' rename gives each partner. There is no Altri pair here, unlike PN6_E.
            Me.Columns.Add(dcPN7_E_daRF)

            dcPN7_E_daRG = New DataColumn("PN7_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_daRG)

            dcPN7_E_daRL = New DataColumn("PN7_E_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_daRL)

            dcPN7_E_daRH = New DataColumn("PN7_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_daRH)

            dcPN7_E_QuoRF = New DataColumn("PN7_E_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_QuoRF)

            dcPN7_E_QuoRG = New DataColumn("PN7_E_QuoRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_QuoRG)

            dcPN7_E_QuoRL = New DataColumn("PN7_E_QuoRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_QuoRL)

            dcPN7_E_QuoRH = New DataColumn("PN7_E_QuoRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN7_E_QuoRH)

            dcPN8_E_daRC = New DataColumn("PN8_E_daRC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN8_E adds ten source columns and no Quo columns. StartsWith("PN8_E_daRL_I") matches
            ' both PN8_E_daRL_I and PN8_E_daRL_II, so the exact name is needed to reach only the
            ' first.
            Me.Columns.Add(dcPN8_E_daRC)

            dcPN8_E_daRD = New DataColumn("PN8_E_daRD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRD)

            dcPN8_E_daRE = New DataColumn("PN8_E_daRE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRE)

            dcPN8_E_daRF = New DataColumn("PN8_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRF)

            dcPN8_E_daRG = New DataColumn("PN8_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRG)

            dcPN8_E_daRH = New DataColumn("PN8_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRH)

            dcPN8_E_daRL_I = New DataColumn("PN8_E_daRL_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRL_I)

            dcPN8_E_daRL_II = New DataColumn("PN8_E_daRL_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRL_II)

            dcPN8_E_daRS = New DataColumn("PN8_E_daRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRS)

            dcPN8_E_daRT = New DataColumn("PN8_E_daRT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN8_E_daRT)

            dcPN9_E_daRH = New DataColumn("PN9_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN9_E lists RH first (RH, RF, RG, RL, AltriImp), while PN6_E and PN7_E start with
            ' RF. The order matters only for ordinals. Code that reads the source columns by name
            ' is unaffected, but code stepping by a fixed offset between blocks is not.
            Me.Columns.Add(dcPN9_E_daRH)

            dcPN9_E_daRF = New DataColumn("PN9_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_daRF)

            dcPN9_E_daRG = New DataColumn("PN9_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_daRG)

            dcPN9_E_daRL = New DataColumn("PN9_E_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_daRL)

            dcPN9_E_AltriImp = New DataColumn("PN9_E_AltriImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_AltriImp)

            dcPN9_E_QuoRH = New DataColumn("PN9_E_QuoRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_QuoRH)

            dcPN9_E_QuoRF = New DataColumn("PN9_E_QuoRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_QuoRF)

            dcPN9_E_QuoRG = New DataColumn("PN9_E_QuoRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_QuoRG)

            dcPN9_E_QuoRL = New DataColumn("PN9_E_QuoRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_QuoRL)

            dcPN9_E_QuoAltriImp = New DataColumn("PN9_E_QuoAltriImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_QuoAltriImp)

            dcPN10_E_daRF = New DataColumn("PN10_E_daRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN10_E has six columns (daRF, daRG, daRL, daRH, daRX, AltreEcc) and no Quo partners.
            ' PN10_E_AltreEcc carries no "da", like the Altri columns of other blocks.
            Me.Columns.Add(dcPN10_E_daRF)

            dcPN10_E_daRG = New DataColumn("PN10_E_daRG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10_E_daRG)

            dcPN10_E_daRL = New DataColumn("PN10_E_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10_E_daRL)

            dcPN10_E_daRH = New DataColumn("PN10_E_daRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10_E_daRH)

            dcPN10_E_daRX = New DataColumn("PN10_E_daRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10_E_daRX)

            dcPN10_E_AltreEcc = New DataColumn("PN10_E_AltreEcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10_E_AltreEcc)

            ' The _Ires columns repeat earlier names with a suffix, but the table ties no pair
            ' together. Setting one leaves bridator partner unchanged, and neither is checked against
            ' the other.
            dcPN1_S_daRF63_Ires = New DataColumn("PN1_S_daRF63_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The first ten _Ires columns hold the four PN1_S_daR… names followed by
            ' PN1DivMan_Ires through PN1_Ires. In the main list, PN1DivMan through PN1 come before
            ' the PN1_S columns. The distance in ordinals between a column and its _Ires partner
            ' is therefore not the same across pairs.
            Me.Columns.Add(dcPN1_S_daRF63_Ires)

            dcPN1_S_daRF66_Ires = New DataColumn("PN1_S_daRF66_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRF66_Ires)

            dcPN1_S_daRN1_Ires = New DataColumn("PN1_S_daRN1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRN1_Ires)

            dcPN1_S_daRN6_Ires = New DataColumn("PN1_S_daRN6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRN6_Ires)

            dcPN1DivMan_Ires = New DataColumn("PN1DivMan_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1DivMan_Ires)

            dcPN1Div_Ires = New DataColumn("PN1Div_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1Div_Ires)

            dcPN1LeggeMan_Ires = New DataColumn("PN1LeggeMan_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1LeggeMan_Ires)

            dcPN1Legge_Ires = New DataColumn("PN1Legge_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1Legge_Ires)

            dcPN1Lib_Ires = New DataColumn("PN1Lib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1Lib_Ires)

            dcPN1_Ires = New DataColumn("PN1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_Ires closes the PN1 part of the _Ires block. It is stored on its own, like PN1,
            ' and nothing fills it from the _Ires parts above it.
            Me.Columns.Add(dcPN1_Ires)

            dcPN2_S_daRF63_Ires = New DataColumn("PN2_S_daRF63_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN2_S_daRF63_Ires)

            dcPN2_Ires = New DataColumn("PN2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN2_Ires comes straight after PN2_S_daRF63_Ires. In the main list, PN2 sits in the
            ' early run and PN2_S_daRF63 sits among the _S_ columns.
            Me.Columns.Add(dcPN2_Ires)

            dcPN3daRF_Ires = New DataColumn("PN3daRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3daRF_Ires)

            dcPN3daRS_Ires = New DataColumn("PN3daRS_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3daRS_Ires)

            ' PN3Flag_Ires is Int16 like PN3Flag, not Int64 like the rest of the _Ires block, so
            ' the same DirectCast rule applies.
            dcPN3Flag_Ires = New DataColumn("PN3Flag_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3Flag_Ires)

            dcPN3_Ires = New DataColumn("PN3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN3_Ires sits between PN3Flag_Ires and PN3PerdLim_Ires. PN3 has no such neighbours
            ' in the main list, so the two blocks do not line up by position.
            Me.Columns.Add(dcPN3_Ires)

            dcPN3PerdLim_Ires = New DataColumn("PN3PerdLim_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3PerdLim_Ires)

            dcPN3PerdPiena_Ires = New DataColumn("PN3PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3PerdPiena_Ires)

            dcPN4StartUp_Ires = New DataColumn("PN4StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4StartUp_Ires)

            dcPN4ACE_Ires = New DataColumn("PN4ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4ACE_Ires)

            dcPN4TerzoSettore_Ires = New DataColumn("PN4TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4TerzoSettore_Ires)

            dcPN4DiCui_Ires = New DataColumn("PN4DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN4DiCui_Ires)

            dcPN4_Ires = New DataColumn("PN4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN4_Ires follows its four _Ires parts in the same order as PN4StartUp, PN4ACE,
            ' PN4TerzoSettore and PN4DiCui. It is still a stored value with no expression.
            Me.Columns.Add(dcPN4_Ires)

            dcPN1_E_daRA_Ires = New DataColumn("PN1_E_daRA_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' This single daRA column stands opposite three daRA columns (_Dom, _Agr, _Tot) in the
            ' main PN1_E run. No rule links it to any of them.
            Me.Columns.Add(dcPN1_E_daRA_Ires)

            dcPN1_E_daRB_Ires = New DataColumn("PN1_E_daRB_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRB_Ires)

            dcPN1_E_daRC_Ires = New DataColumn("PN1_E_daRC_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRC_Ires)

            dcPN1_E_daRD_Ires = New DataColumn("PN1_E_daRD_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRD_Ires)

            dcPN1_E_daRE_Ires = New DataColumn("PN1_E_daRE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRE_Ires)

            dcPN1_E_daRF_Ires = New DataColumn("PN1_E_daRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRF_Ires)

            dcPN1_E_daRG_Ires = New DataColumn("PN1_E_daRG_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRG_Ires)

            dcPN1_E_daRH_Ires = New DataColumn("PN1_E_daRH_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRH_Ires)

            dcPN1_E_daRL_I_Ires = New DataColumn("PN1_E_daRL_I_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRL_I_Ires)

            dcPN1_E_daRL_II_Ires = New DataColumn("PN1_E_daRL_II_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRL_II_Ires)

            dcPN1_E_daRT36_Ires = New DataColumn("PN1_E_daRT36_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRT36_Ires)

            dcPN1_E_daRT43_Ires = New DataColumn("PN1_E_daRT43_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_E_daRT43_Ires has no column without the suffix; the main PN1_E run has daRT36
            ' and daRT87 instead. Stripping "_Ires" from this name gives a lookup that throws an
            ' ArgumentException.
            Me.Columns.Add(dcPN1_E_daRT43_Ires)

            dcPN1_E_daRHPart_Ires = New DataColumn("PN1_E_daRHPart_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRHPart_Ires)

            dcPN1_E_daRN13_Ires = New DataColumn("PN1_E_daRN13_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRN13_Ires)

            dcPN1_E_Rimb_Ires = New DataColumn("PN1_E_Rimb_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_Rimb_Ires)

            dcPN1_E_StartUp_Ires = New DataColumn("PN1_E_StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_StartUp_Ires)

            dcPN1_E_ACE_Ires = New DataColumn("PN1_E_ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_ACE_Ires)

            dcPN2_E_daRS32_Ires = New DataColumn("PN2_E_daRS32_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN2_E_daRS32_Ires ends in 32, while the main-list column is PN2_E_daRS31. Removing
            ' the suffix does not reach that column.
            Me.Columns.Add(dcPN2_E_daRS32_Ires)

            ' This column ends in _I, not _Ires, so a lookup or loop built on the "_Ires" suffix
            ' does not find it.
            dcPN2_E_TerzoSettore_I = New DataColumn("PN2_E_TerzoSettore_I", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN2_E_TerzoSettore_I)

            ' PN3daRSPiena and bridator _Ires partner sit here rather than beside PN3daRS. Their
            ' ordinals come from this position, not from their names.
            dcPN3daRSPiena = New DataColumn("PN3daRSPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3daRSPiena)

            dcPN3daRSPiena_Ires = New DataColumn("PN3daRSPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN3daRSPiena_Ires)

            ' ForzaDati is a one-character string like FLAG. Longer values are rejected on
            ' assignment, and DBNull is allowed.
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)

            dcS_EccRip = New DataColumn("S_EccRip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S_EccRip and the three S_EccIres columns form their own group. The unsuffixed
            ' S_EccIres is added between S_EccIres_c1 and S_EccIres_c2, so in column order c1
            ' comes before the plain name.
            Me.Columns.Add(dcS_EccRip)

            dcS_EccIres_c1 = New DataColumn("S_EccIres_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS_EccIres_c1)

            dcS_EccIres = New DataColumn("S_EccIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS_EccIres)

            dcS_EccIres_c2 = New DataColumn("S_EccIres_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS_EccIres_c2)

            dcPN6_S_daRH18 = New DataColumn("PN6_S_daRH18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' These four da/Quo pairs extend the PN6_S group added earlier. Replacing "_da" with
            ' "_Quo" gives each partner: PN6_S_daRH18 becomes PN6_S_QuoRH18.
            Me.Columns.Add(dcPN6_S_daRH18)

            dcPN6_S_QuoRH18 = New DataColumn("PN6_S_QuoRH18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRH18)

            dcPN6_S_daRL4c3 = New DataColumn("PN6_S_daRL4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_daRL4c3)

            dcPN6_S_QuoRL4c3 = New DataColumn("PN6_S_QuoRL4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRL4c3)

            dcPN6_S_daRH23 = New DataColumn("PN6_S_daRH23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_daRH23)

            dcPN6_S_QuoRH23 = New DataColumn("PN6_S_QuoRH23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRH23)

            dcPN6_S_daRL4c9 = New DataColumn("PN6_S_daRL4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_daRL4c9)

            dcPN6_S_QuoRL4c9 = New DataColumn("PN6_S_QuoRL4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN6_S_QuoRL4c9)

            ' The _P columns form another block of separate Int64 fields. Like the rest, they are
            ' stored rather than derived from the PN columns, and they start as DBNull.
            dcReddTerr_P = New DataColumn("ReddTerr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddTerr_P)

            dcReddFabb_P = New DataColumn("ReddFabb_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddFabb_P)

            dcReddEntiContPub_P = New DataColumn("ReddEntiContPub_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEntiContPub_P)

            dcReddAllAgr_P = New DataColumn("ReddAllAgr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAllAgr_P)

            dcReddArtProf_P = New DataColumn("ReddArtProf_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddArtProf_P)

            dcReddImpContOrd_P = New DataColumn("ReddImpContOrd_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpContOrd_P)

            dcReddImpContSemp_P = New DataColumn("ReddImpContSemp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpContSemp_P)

            dcReddPartecip_P = New DataColumn("ReddPartecip_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPartecip_P)

            dcReddDiv_P = New DataColumn("ReddDiv_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddDiv_P)

            dcReddCessPart_P = New DataColumn("ReddCessPart_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddCessPart_P)

            dcRimbOnPrecEs_P = New DataColumn("RimbOnPrecEs_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimbOnPrecEs_P)

            dcReddCompl_P = New DataColumn("ReddCompl_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddCompl_P is not computed from the Redd _P columns above it. A row with ReddTerr_P
            ' at 10, ReddFabb_P at 20 and ReddCompl_P at 5 is stored exactly so, and later changes
            ' to the parts leave ReddCompl_P as it was.
            Me.Columns.Add(dcReddCompl_P)

            dcPerdPerImpPrec_P = New DataColumn("PerdPerImpPrec_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPerImpPrec_P)

            dcACEStartLib_P = New DataColumn("ACEStartLib_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACEStartLib_P)

            dcReddImp_P = New DataColumn("ReddImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImp_P)

            dcCredImp_P = New DataColumn("CredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CredImp_P, Rit_P, Acc_P and Altri_P are four more independent _P values. Each starts
            ' as DBNull, so code that adds them has to handle DBNull in every one of them first.
            Me.Columns.Add(dcCredImp_P)

            dcRit_P = New DataColumn("Rit_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRit_P)

            dcAcc_P = New DataColumn("Acc_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAcc_P)

            dcAltri_P = New DataColumn("Altri_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltri_P)

            dcEccPrecDic_P = New DataColumn("EccPrecDic_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccPrecDic_P)

            dcEccCompF24_P = New DataColumn("EccCompF24_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EccCompF24_P sits between EccPrecDic_P and EccAttBen_P. The three share the "Ecc"
            ' start with EccImp_P further down, so StartsWith("Ecc") matches four _P columns here
            ' and also EccIresRQ from the early run.
            Me.Columns.Add(dcEccCompF24_P)

            dcEccAttBen_P = New DataColumn("EccAttBen_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccAttBen_P)

            dcCredImpBen_P = New DataColumn("CredImpBen_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredImpBen_P)

            dcReddEst_P = New DataColumn("ReddEst_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEst_P)

            dcEccImp_P = New DataColumn("EccImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImp_P)

            dcReddImpEstPart_P = New DataColumn("ReddImpEstPart_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddImpEstPart_P is the last _P column. ReddImp_P and ReddImpContOrd_P also begin
            ' with "ReddImp", so StartsWith("ReddImp") matches four columns.
            Me.Columns.Add(dcReddImpEstPart_P)

            ' Tot_S1_Cod columns exist only for the codes listed, and the numbering has gaps:
            ' there is no Cod04 or Cod07, among others. A code without a column has nowhere to be
            ' stored in this table. Reading a row by a built-up name such as "Tot_S1_Cod" plus a
            ' code throws an ArgumentException when that code has no column.
            dcTot_S1_Cod01 = New DataColumn("Tot_S1_Cod01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod01)

            dcTot_S1_Cod02 = New DataColumn("Tot_S1_Cod02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod02)

            dcTot_S1_Cod03 = New DataColumn("Tot_S1_Cod03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod03)

            dcTot_S1_Cod05 = New DataColumn("Tot_S1_Cod05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Tot_S1_Cod05 follows Tot_S1_Cod03 directly. The numbering in this run has gaps, so a
            ' loop from 1 up to some limit must skip the codes that have no column.
            Me.Columns.Add(dcTot_S1_Cod05)

            dcTot_S1_Cod06 = New DataColumn("Tot_S1_Cod06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod06)

            dcTot_S1_Cod09 = New DataColumn("Tot_S1_Cod09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod09)

            dcTot_S1_CodVS = New DataColumn("Tot_S1_CodVS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The letter codes VS and TS sit between Cod09 and Cod17, so column order is not name
            ' order. An ordinal string sort puts Tot_S1_Cod17 before Tot_S1_CodTS, because "1"
            ' sorts before "T", while here TS comes first.
            Me.Columns.Add(dcTot_S1_CodVS)

            dcTot_S1_CodTS = New DataColumn("Tot_S1_CodTS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodTS)

            dcTot_S1_Cod17 = New DataColumn("Tot_S1_Cod17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod17)

            dcTot_S1_Cod20 = New DataColumn("Tot_S1_Cod20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod20)

            dcTot_S1_Cod24 = New DataColumn("Tot_S1_Cod24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod24)

            dcTot_S1_Cod28 = New DataColumn("Tot_S1_Cod28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod28)

            dcTot_S1_Cod34 = New DataColumn("Tot_S1_Cod34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod34)

            dcTot_S1_Cod38 = New DataColumn("Tot_S1_Cod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod38)

            dcTot_S1_Cod41 = New DataColumn("Tot_S1_Cod41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod41)

            dcTot_S1_Cod42 = New DataColumn("Tot_S1_Cod42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod42)

            dcTot_S1_Cod43 = New DataColumn("Tot_S1_Cod43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod43)

            dcTot_S1_Cod44 = New DataColumn("Tot_S1_Cod44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod44)

            dcTot_S1_Cod45 = New DataColumn("Tot_S1_Cod45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod45)

            dcTot_S1_Cod48 = New DataColumn("Tot_S1_Cod48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod48)

            dcTot_S1_Cod49 = New DataColumn("Tot_S1_Cod49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod49)

            dcTot_S1_Cod50 = New DataColumn("Tot_S1_Cod50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod50)

            dcTot_S1_Cod51 = New DataColumn("Tot_S1_Cod51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod51)

            dcTot_S1_Cod53 = New DataColumn("Tot_S1_Cod53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod53)

            dcTot_S1_Cod54 = New DataColumn("Tot_S1_Cod54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod54)

            dcTot_S1_Cod55 = New DataColumn("Tot_S1_Cod55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod55)

            dcTot_S1_Cod57 = New DataColumn("Tot_S1_Cod57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod57)

            dcTot_S1_Cod58 = New DataColumn("Tot_S1_Cod58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod58)

            dcTot_S1_Cod59 = New DataColumn("Tot_S1_Cod59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod59)

            dcTot_S1_Cod60 = New DataColumn("Tot_S1_Cod60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod60)

            dcTot_S1_Cod62 = New DataColumn("Tot_S1_Cod62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod62)

            dcTot_S1_Cod63 = New DataColumn("Tot_S1_Cod63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod63)

            dcTot_S1_Cod69 = New DataColumn("Tot_S1_Cod69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod69)

            dcTot_S1_Cod70 = New DataColumn("Tot_S1_Cod70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod70)

            dcTot_S1_Cod71 = New DataColumn("Tot_S1_Cod71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod71)

            dcTot_S1_Cod72 = New DataColumn("Tot_S1_Cod72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod72)

            dcTot_S1_Cod73 = New DataColumn("Tot_S1_Cod73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod73)

            dcTot_S1_Cod74 = New DataColumn("Tot_S1_Cod74", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod74)

            dcTot_S1_Cod75 = New DataColumn("Tot_S1_Cod75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod75)

            dcTot_S1_Cod77 = New DataColumn("Tot_S1_Cod77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod77)

            dcTot_S1_Cod78 = New DataColumn("Tot_S1_Cod78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod78)

            dcTot_S1_Cod80 = New DataColumn("Tot_S1_Cod80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod80)

            dcTot_S1_Cod81 = New DataColumn("Tot_S1_Cod81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod81)

            dcTot_S1_Cod85 = New DataColumn("Tot_S1_Cod85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod85)

            dcTot_S1_Cod86 = New DataColumn("Tot_S1_Cod86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod86)

            dcTot_S1_Cod87 = New DataColumn("Tot_S1_Cod87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod87)

            dcTot_S1_Cod88 = New DataColumn("Tot_S1_Cod88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod88)

            dcTot_S1_Cod89 = New DataColumn("Tot_S1_Cod89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod89)

            dcTot_S1_Cod90 = New DataColumn("Tot_S1_Cod90", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod90)

            dcTot_S1_Cod93 = New DataColumn("Tot_S1_Cod93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod93)

            dcTot_S1_Cod94 = New DataColumn("Tot_S1_Cod94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod94)

            dcTot_S1_Cod96 = New DataColumn("Tot_S1_Cod96", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod96)

            dcTot_S1_CodA1 = New DataColumn("Tot_S1_CodA1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The letter-and-digit codes start here. A1 to A9 are complete. The B group has B1 to
            ' B4 and then B9, so names built as "Tot_S1_CodB" & n exist only for those five values
            ' of n.
            Me.Columns.Add(dcTot_S1_CodA1)

            dcTot_S1_CodA2 = New DataColumn("Tot_S1_CodA2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA2)

            dcTot_S1_CodA3 = New DataColumn("Tot_S1_CodA3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA3)

            dcTot_S1_CodA4 = New DataColumn("Tot_S1_CodA4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA4)

            dcTot_S1_CodA5 = New DataColumn("Tot_S1_CodA5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA5)

            dcTot_S1_CodA6 = New DataColumn("Tot_S1_CodA6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA6)

            dcTot_S1_CodA7 = New DataColumn("Tot_S1_CodA7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA7)

            dcTot_S1_CodA8 = New DataColumn("Tot_S1_CodA8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA8)

            dcTot_S1_CodA9 = New DataColumn("Tot_S1_CodA9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA9)

            dcTot_S1_CodB1 = New DataColumn("Tot_S1_CodB1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB1)

            dcTot_S1_CodB2 = New DataColumn("Tot_S1_CodB2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB2)

            dcTot_S1_CodB3 = New DataColumn("Tot_S1_CodB3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB3)

            dcTot_S1_CodB4 = New DataColumn("Tot_S1_CodB4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB4)

            dcTot_S1_CodB9 = New DataColumn("Tot_S1_CodB9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB9)

            dcTot_S1_CodC1 = New DataColumn("Tot_S1_CodC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' C1 to C9 are complete, and the D group that follows runs from D1 to D8.
            ' "Tot_S1_CodD9" is not a column.
            Me.Columns.Add(dcTot_S1_CodC1)

            dcTot_S1_CodC2 = New DataColumn("Tot_S1_CodC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC2)

            dcTot_S1_CodC3 = New DataColumn("Tot_S1_CodC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC3)

            dcTot_S1_CodC4 = New DataColumn("Tot_S1_CodC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC4)

            dcTot_S1_CodC5 = New DataColumn("Tot_S1_CodC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC5)

            dcTot_S1_CodC6 = New DataColumn("Tot_S1_CodC6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC6)

            dcTot_S1_CodC7 = New DataColumn("Tot_S1_CodC7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC7)

            dcTot_S1_CodC8 = New DataColumn("Tot_S1_CodC8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC8)

            dcTot_S1_CodC9 = New DataColumn("Tot_S1_CodC9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC9)

            dcTot_S1_CodD1 = New DataColumn("Tot_S1_CodD1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD1)

            dcTot_S1_CodD2 = New DataColumn("Tot_S1_CodD2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD2)

            dcTot_S1_CodD3 = New DataColumn("Tot_S1_CodD3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD3)

            dcTot_S1_CodD4 = New DataColumn("Tot_S1_CodD4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD4)

            dcTot_S1_CodD5 = New DataColumn("Tot_S1_CodD5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD5)

            dcTot_S1_CodD6 = New DataColumn("Tot_S1_CodD6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD6)

            dcTot_S1_CodD7 = New DataColumn("Tot_S1_CodD7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD7)

            dcTot_S1_CodD8 = New DataColumn("Tot_S1_CodD8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD8)

            dcTot_S1_CodE1 = New DataColumn("Tot_S1_CodE1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' E1 to E9 and F1 to F9 are complete. G1 to G4 close this run, while G5, G6 and G8 are
            ' added after every other block. The G group has no G7.
            Me.Columns.Add(dcTot_S1_CodE1)

            dcTot_S1_CodE2 = New DataColumn("Tot_S1_CodE2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE2)

            dcTot_S1_CodE3 = New DataColumn("Tot_S1_CodE3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE3)

            dcTot_S1_CodE4 = New DataColumn("Tot_S1_CodE4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE4)

            dcTot_S1_CodE5 = New DataColumn("Tot_S1_CodE5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE5)

            dcTot_S1_CodE6 = New DataColumn("Tot_S1_CodE6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE6)

            dcTot_S1_CodE7 = New DataColumn("Tot_S1_CodE7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE7)

            dcTot_S1_CodE8 = New DataColumn("Tot_S1_CodE8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE8)

            dcTot_S1_CodE9 = New DataColumn("Tot_S1_CodE9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE9)

            dcTot_S1_CodF1 = New DataColumn("Tot_S1_CodF1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF1)

            dcTot_S1_CodF2 = New DataColumn("Tot_S1_CodF2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF2)

            dcTot_S1_CodF3 = New DataColumn("Tot_S1_CodF3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF3)

            dcTot_S1_CodF4 = New DataColumn("Tot_S1_CodF4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF4)

            dcTot_S1_CodF5 = New DataColumn("Tot_S1_CodF5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF5)

            dcTot_S1_CodF6 = New DataColumn("Tot_S1_CodF6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF6)

            dcTot_S1_CodF7 = New DataColumn("Tot_S1_CodF7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF7)

            dcTot_S1_CodF8 = New DataColumn("Tot_S1_CodF8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF8)

            dcTot_S1_CodF9 = New DataColumn("Tot_S1_CodF9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF9)

            dcTot_S1_CodG1 = New DataColumn("Tot_S1_CodG1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG1)

            dcTot_S1_CodG2 = New DataColumn("Tot_S1_CodG2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG2)

            dcTot_S1_CodG3 = New DataColumn("Tot_S1_CodG3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG3)

            dcTot_S1_CodG4 = New DataColumn("Tot_S1_CodG4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG4)

            ' These totals use other prefixes (U26, U36, U406) and fall outside the Tot_S1_Cod
            ' pattern. Code that walks columns by that prefix skips them.
            dcTot_U26_c1_Cod23 = New DataColumn("Tot_U26_c1_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c1_Cod23)

            dcTot_U26_c2_Cod23 = New DataColumn("Tot_U26_c2_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c2_Cod23)

            dcTot_U36_Int_Cod76 = New DataColumn("Tot_U36_Int_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Int_Cod76)

            dcTot_U36_Cap_Cod76 = New DataColumn("Tot_U36_Cap_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Cap_Cod76)

            dcTot_U406_Cod99 = New DataColumn("Tot_U406_Cod99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U406_Cod99)

            ' The four S291 columns are separate Int64 values; the table enforces no ordering or
            ' sum between them.
            dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec3)

            dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' StartsWith("S291PerPrec") matches S291PerPrec3, S291PerPrec2 and S291PerPrec, but
            ' not S291Periodo. They are added in the order 3, 2, plain, then Periodo.
            Me.Columns.Add(dcS291PerPrec2)

            dcS291PerPrec = New DataColumn("S291PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec)

            dcS291Periodo = New DataColumn("S291Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291Periodo)

            ' PN1_S_daRN1c1 sits far from PN1_S_daRN1, so position in the column list does not
            ' group related fields.
            dcPN1_S_daRN1c1 = New DataColumn("PN1_S_daRN1c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRN1c1)

            dcPN1_S_daRN1c1_Ires = New DataColumn("PN1_S_daRN1c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_S_daRN1c1_Ires)

            dcPN1_E_daRN13c3 = New DataColumn("PN1_E_daRN13c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' StartsWith("PN1_E_daRN13") matches PN1_E_daRN13, PN1_E_daRN13c3 and the _Ires forms
            ' of both. The plain column and its c3 form are far apart in column order.
            Me.Columns.Add(dcPN1_E_daRN13c3)

            dcPN1_E_daRN13c3_Ires = New DataColumn("PN1_E_daRN13c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRN13c3_Ires)

            dcPN1_S_daRS113c16 = New DataColumn("PN1_S_daRS113c16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN1_S_daRS113c16 has no _Ires partner, unlike the four columns just before it.
            ' Appending "_Ires" to its name gives a lookup that throws an ArgumentException.
            Me.Columns.Add(dcPN1_S_daRS113c16)

            ' TotCredDiCuiCL_IV and TotCredDiCuiCS_IV are stored independently of TotCred_IV. The
            ' table does not check that they fit within it.
            dcTotCredDiCuiCL_IV = New DataColumn("TotCredDiCuiCL_IV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredDiCuiCL_IV)

            dcTotCredDiCuiCS_IV = New DataColumn("TotCredDiCuiCS_IV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredDiCuiCS_IV)

            ' These names use "Da" where most earlier names use "da". DataColumnCollection falls
            ' back to a case-insensitive match when no exact name exists, so a lookup with the
            ' other casing still finds the column. That fallback throws once two column names
            ' differ only in case.
            dcPN9_S_DaRS462 = New DataColumn("PN9_S_DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_DaRS462)

            dcPN9_S_DaRF68c9 = New DataColumn("PN9_S_DaRF68c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_DaRF68c9)

            dcPN9_S_DaRL4c10 = New DataColumn("PN9_S_DaRL4c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_S_DaRL4c10)

            dcPN9c4 = New DataColumn("PN9c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN9c4 is added here among the PN9_S_Da and PN10Da columns, far from PN9c1 to PN9c3.
            ' It is the reason the name loop and the ordinal walk described at PN9c1 give
            ' different results.
            Me.Columns.Add(dcPN9c4)

            dcPN10DaRS411 = New DataColumn("PN10DaRS411", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The four PN10Da columns are added in the order RS411, RS410, RS493, RS84, which is
            ' neither numeric nor string order. They also have no underscore after PN10, so a test
            ' for "PN10_" skips them.
            Me.Columns.Add(dcPN10DaRS411)

            dcPN10DaRS410 = New DataColumn("PN10DaRS410", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10DaRS410)

            dcPN10DaRS493 = New DataColumn("PN10DaRS493", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10DaRS493)

            dcPN10DaRS84 = New DataColumn("PN10DaRS84", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN10DaRS84)

            dcPN9_E_DaRS462 = New DataColumn("PN9_E_DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PN9_E_Da has four columns, and PN9_S_Da above has three. The S block uses RF68c9
            ' where the E block uses RF66c8, and only E has RG34c8. Swapping _S_ and _E_ therefore
            ' does not always give a column: "PN9_E_DaRF68c9" does not exist.
            Me.Columns.Add(dcPN9_E_DaRS462)

            dcPN9_E_DaRF66c8 = New DataColumn("PN9_E_DaRF66c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_DaRF66c8)

            dcPN9_E_DaRL4c10 = New DataColumn("PN9_E_DaRL4c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_DaRL4c10)

            dcPN9_E_DaRG34c8 = New DataColumn("PN9_E_DaRG34c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPN9_E_DaRG34c8)

            ' These code columns come after all other blocks, not within the earlier Tot_S1_Cod
            ' run. Their ordinals are therefore higher than those of every other Tot_S1 column,
            ' and code that treats the codes as one contiguous ordinal range would miss them.
            dcTot_S1_Cod2H = New DataColumn("Tot_S1_Cod2H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod2H)

            dcTot_S1_Cod2L = New DataColumn("Tot_S1_Cod2L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod2H, Cod2L, Cod3H and Cod3L sit beside the earlier Cod02 and Cod03 without
            ' clashing, because the names differ. A name built with a two-digit format such as
            ' "02" reaches Cod02 and never Cod2H.
            Me.Columns.Add(dcTot_S1_Cod2L)

            dcTot_S1_Cod3H = New DataColumn("Tot_S1_Cod3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3H)

            dcTot_S1_Cod3L = New DataColumn("Tot_S1_Cod3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3L)

            dcTot_S1_CodG5 = New DataColumn("Tot_S1_CodG5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G5, G6 and G8 continue the G codes from the earlier run, with no G7. They are not
            ' contiguous with G1 to G4 in ordinal order.
            Me.Columns.Add(dcTot_S1_CodG5)

            dcTot_S1_CodG6 = New DataColumn("Tot_S1_CodG6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG6)

            dcTot_S1_CodG8 = New DataColumn("Tot_S1_CodG8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG8)

            dcTot_S1_CodH1 = New DataColumn("Tot_S1_CodH1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The H group has H1, H3, H4, H5, H8 and H9. A loop over H1 to H9 must skip H2, H6 and
            ' H7, which have no column.
            Me.Columns.Add(dcTot_S1_CodH1)

            dcTot_S1_CodH3 = New DataColumn("Tot_S1_CodH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH3)

            dcTot_S1_CodH4 = New DataColumn("Tot_S1_CodH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH4)

            dcTot_S1_CodH5 = New DataColumn("Tot_S1_CodH5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH5)

            dcTot_S1_CodH8 = New DataColumn("Tot_S1_CodH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH8)

            dcTot_S1_CodH9 = New DataColumn("Tot_S1_CodH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH9)

            dcTot_S1_CodI1 = New DataColumn("Tot_S1_CodI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI1)

            dcTot_S1_CodI2 = New DataColumn("Tot_S1_CodI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI2)

            dcTot_S1_CodI4 = New DataColumn("Tot_S1_CodI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI4)

            dcTot_S1_CodI5 = New DataColumn("Tot_S1_CodI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI5)

            dcTot_S1_CodI7 = New DataColumn("Tot_S1_CodI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI7)

            dcTot_S1_CodI8 = New DataColumn("Tot_S1_CodI8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI8)

            dcTot_S1_CodI9 = New DataColumn("Tot_S1_CodI9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI9)

            dcTot_S1_CodL1 = New DataColumn("Tot_S1_CodL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' L1 to L9 are complete. The M group after it has M1 to M5, M8 and M9, and the N group
            ' runs from N1 to N6.
            Me.Columns.Add(dcTot_S1_CodL1)

            dcTot_S1_CodL2 = New DataColumn("Tot_S1_CodL2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL2)

            dcTot_S1_CodL3 = New DataColumn("Tot_S1_CodL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL3)

            dcTot_S1_CodL4 = New DataColumn("Tot_S1_CodL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL4)

            dcTot_S1_CodL5 = New DataColumn("Tot_S1_CodL5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL5)

            dcTot_S1_CodL6 = New DataColumn("Tot_S1_CodL6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL6)

            dcTot_S1_CodL7 = New DataColumn("Tot_S1_CodL7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL7)

            dcTot_S1_CodL8 = New DataColumn("Tot_S1_CodL8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL8)

            dcTot_S1_CodL9 = New DataColumn("Tot_S1_CodL9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL9)

            dcTot_S1_CodM1 = New DataColumn("Tot_S1_CodM1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM1)

            dcTot_S1_CodM2 = New DataColumn("Tot_S1_CodM2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM2)

            dcTot_S1_CodM3 = New DataColumn("Tot_S1_CodM3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM3)

            dcTot_S1_CodM4 = New DataColumn("Tot_S1_CodM4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM4)

            dcTot_S1_CodM5 = New DataColumn("Tot_S1_CodM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM5)

            dcTot_S1_CodM8 = New DataColumn("Tot_S1_CodM8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM8)

            dcTot_S1_CodM9 = New DataColumn("Tot_S1_CodM9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM9)

            dcTot_S1_CodN1 = New DataColumn("Tot_S1_CodN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN1)

            dcTot_S1_CodN2 = New DataColumn("Tot_S1_CodN2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN2)

            dcTot_S1_CodN3 = New DataColumn("Tot_S1_CodN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN3)

            dcTot_S1_CodN4 = New DataColumn("Tot_S1_CodN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN4)

            dcTot_S1_CodN5 = New DataColumn("Tot_S1_CodN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN5)

            dcTot_S1_CodN6 = New DataColumn("Tot_S1_CodN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN6)


            ' Sys_NumArc is the third key part. It is a string, so "1" and "001" are different
            ' keys and do not collide. With MaxLength 3, a four-character value is rejected on
            ' assignment. Unlike ChiavePadre and ChiaveCustom, it carries no "PK" extended
            ' property. The extended property and the constraint below are separate marks, and
            ' changing one does not change the other.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Once the constraint at the end of the method is added as the primary key,
            ' AllowDBNull becomes False on this column and on the other two key parts. A row with
            ' any key part left DBNull is then rejected when added. While the table's
            ' CaseSensitive is False, "ab" and "AB" in ChiavePadre count as the same key. With it
            ' True, they are different keys.
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is numbered by the table, not by the caller. For example, three new
            ' rows get 1, 2 and 3. Removing a row does not give bridator number back, so after the row
            ' holding 3 is removed the next row still gets 4. The values are local to this
            ' in-memory table and are not part of the unique constraint. A row given an explicit
            ' value that repeats another row's value is therefore not rejected here.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False adds no burden on insert, because AutoIncrement supplies the
            ' value. Setting the column to DBNull afterwards is rejected.
            dcSys_Identity.AllowDBNull = False
            ' The column is already Int32, so turning AutoIncrement on keeps its type. On a column
            ' whose type is not Int16, Int32 or Int64, the same property would change the DataType
            ' to Int32.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, generated values run 1, 2, 3 and so on. If a row is added
            ' with an explicit value above the last generated one, later generated values continue
            ' after that value rather than filling the gap below it.
            dcSys_Identity.AutoIncrementSeed = 1
            ' AutoIncrementStep must not be 0; setting 0 throws an ArgumentException. A step of 1
            ' keeps the generated values consecutive.
            dcSys_Identity.AutoIncrementStep = 1
            ' A number is taken when NewRow creates a row, not when the row is added. For example,
            ' if NewRow is called twice and only the second row is added, that row holds 2 and no
            ' row holds 1.
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and no auto-increment, so a new row holds no value here
            ' until the caller sets one. Adding the row before setting it throws a
            ' NoNullAllowedException while constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Any Int32 value is accepted, including 0 and negative numbers. The only rule here is
            ' that the value cannot be DBNull, and nothing fills it in automatically.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is added last, after Sys_Identity. Neither of them is part of the unique
            ' constraint that follows, so two rows may share a Sys_NumDic value.
            Me.Columns.Add(dcSys_NumDic)

            ' Because the last argument is True, these three columns become the table's primary
            ' key. Rows.Find therefore takes three values in exactly this order: ChiavePadre,
            ' ChiaveCustom, Sys_NumArc. Reordering the array changes what every Find call matches.
            ' A table can hold only one primary key, so adding a second constraint marked as
            ' primary key throws. While constraints are enforced, adding or editing a row so that
            ' all three values equal another row's throws a ConstraintException. Two rows that
            ' differ only in Sys_NumArc, for example "001" and "002" under the same parent and
            ' custom key, are both accepted. Sys_Identity and Sys_NumDic play no part in this
            ' uniqueness. The constraint is added after every column because bridator columns must
            ' already belong to this table. None of the three can be removed from Columns while
            ' the constraint holds them.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_140", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

    End Class

End Class
