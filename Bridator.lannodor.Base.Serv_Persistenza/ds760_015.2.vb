Option Strict Off
Option Explicit On


Partial Public Class ds760_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_015DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates every column and then the composite key. Columns get their ordinals in the order
        ''' they are added here, so inserting, removing or moving a line shifts the position of
        ''' every later column. That changes the layout of ItemArray and of any access by index. The
        ''' name passed to each constructor is the lookup name, and with MappingType.Element it is
        ''' also the XML element name written and matched by the DataSet XML methods. Renaming a
        ''' column stops data saved under the old name from loading into it. No column sets
        ''' DefaultValue, so a new row holds DBNull everywhere except where AutoIncrement supplies a
        ''' value.
        ''' </summary>
        Private Sub InitClass()
            ' Every String column here carries a MaxLength. Assigning a longer value raises an
            ' ArgumentException instead of truncating, so callers must cut input to these sizes.
            ' FLAG, for example, takes at most one character, and a two-character value fails.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength only has meaning for String columns, and FLAG is one. When the DataSet
            ' writes its XML schema, this limit goes out as a maxLength restriction on the FLAG
            ' element, so a schema read back elsewhere keeps the one-character bound.
            dcFLAG.MaxLength = 1
            ' The third argument of each DataColumn constructor in this method is Nothing, which
            ' is the expression slot. So no column here is computed, and those whose names begin
            ' with Calc are stored values that change only when code assigns them. Adding a second
            ' column under a name already in Columns raises a DuplicateNameException.
            Me.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            ' DatVar is a String column of at most six characters, and OraVar after it takes at
            ' most four. The table checks only length, so any characters that fit those widths are
            ' accepted.
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' When the DataSet writes XML, a column holding DBNull produces no element for that
            ' row, and reading the XML back leaves it DBNull. An empty string is written as an
            ' empty element and reads back as an empty string, so the two stay distinct through a
            ' save and load.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' ChiavePadre begins the key. With widths of four, three and three, a complete key is
            ' at most ten characters, for example ChiavePadre "0001", ChiaveCustom "A01" and
            ' Sys_NumArc "001". Shorter values are allowed, and "1" and "0001" are different keys
            ' because these columns compare strings, not numbers.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry lives only in ExtendedProperties, which DataTable itself never reads,
            ' so it makes nothing a key. The enforced key is the constraint added at the end of
            ' this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Extended properties stay on the column object and are written into the DataSet's XML
            ' schema as extra attributes. The "PK" marker is therefore visible to code that reads
            ' the schema or inspects ExtendedProperties.
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At three characters, a four-character value such as "A012" is refused on assignment,
            ' before any key comparison takes place.
            dcChiaveCustom.MaxLength = 3
            ' Second of the three key columns, at most three characters.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom joins the table right after ChiavePadre, so the first two key columns
            ' are adjacent in Columns. Inserting a column between them would shift ordinals but
            ' leave the key intact, since the constraint holds the column objects themselves, not
            ' their positions.
            Me.Columns.Add(dcChiaveCustom)
            ' Short columns such as Calc_E hold whole numbers from -32768 to 32767. A value
            ' outside that range cannot be stored and the assignment fails.
            dcCalc_E = New System.Data.DataColumn("Calc_E", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Every numeric column, Calc_E included, holds DBNull in a new row rather than 0.
            ' Reading it with CShort, CLng or CDec while it is DBNull raises an
            ' InvalidCastException, so code must test IsNull on the row first or supply its own
            ' zero.
            Me.Columns.Add(dcCalc_E)
            dcCodifNew = New System.Data.DataColumn("CodifNew", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodifNew.MaxLength = 6
            Me.Columns.Add(dcCodifNew)
            dcDesAtNew = New System.Data.DataColumn("DesAtNew", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDesAtNew.MaxLength = 46
            ' DesAtNew allows 46 characters, the widest text limit until C_Annota1 and C_Annota2
            ' at 60. A 47-character value is refused whole, so a caller filling it from longer
            ' text must shorten it to 46 first.
            Me.Columns.Add(dcDesAtNew)
            dcCodCom = New System.Data.DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            dcComAt = New System.Data.DataColumn("ComAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComAt.MaxLength = 28
            ' ComAt allows 28 characters while IndAt, below, allows 30. A string of 29 or 30
            ' characters fits IndAt but is refused by ComAt.
            Me.Columns.Add(dcComAt)
            dcProAt = New System.Data.DataColumn("ProAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProAt.MaxLength = 2
            Me.Columns.Add(dcProAt)
            dcIndAt = New System.Data.DataColumn("IndAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndAt.MaxLength = 30
            Me.Columns.Add(dcIndAt)
            dcCapAt = New System.Data.DataColumn("CapAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapAt.MaxLength = 5
            ' CapAt is text, so a value such as "00123" keeps its leading zeros. Sorting or
            ' comparing on it goes by character, which places "100" before "20".
            Me.Columns.Add(dcCapAt)
            dcCausaEsclStudi = New System.Data.DataColumn("CausaEsclStudi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCausaEsclStudi)
            dcAdegIva = New System.Data.DataColumn("AdegIva", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' CausaEsclStudi and AdegIva are Short columns, so the written XML schema types them
            ' as short integers. A value loaded from XML must parse as a whole number in that
            ' range or the load fails.
            Me.Columns.Add(dcAdegIva)
            ' Long columns hold whole amounts with no fractional part. Only the Decimal columns
            ' further down keep fractions.
            dcIvaStudi = New System.Data.DataColumn("IvaStudi", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' A Long column reaches about nine quintillion either way, so overflow is rarely the
            ' limit. A value with a fraction, such as 12.5, is converted to a whole number on
            ' assignment and the fraction is lost.
            Me.Columns.Add(dcIvaStudi)
            dcS83c1 = New System.Data.DataColumn("S83c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS83c1)
            dcE2 = New System.Data.DataColumn("E2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE2)
            dcE3 = New System.Data.DataColumn("E3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE3)
            dcE4 = New System.Data.DataColumn("E4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE4)
            dcE5Perd = New System.Data.DataColumn("E5Perd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE5Perd)
            dcE5DiCui = New System.Data.DataColumn("E5DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE5DiCui)
            ' E5Perd, E5DiCui and E5 are three independent stored columns. Nothing in the schema
            ' derives E5 from the other two or checks any relation among them, so keeping them
            ' consistent rests entirely on the code that assigns them.
            dcE5 = New System.Data.DataColumn("E5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE5)
            dcE6 = New System.Data.DataColumn("E6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE6)
            dcE7Quote = New System.Data.DataColumn("E7Quote", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE7Quote)
            dcE7Magg = New System.Data.DataColumn("E7Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE7Magg)
            dcE7Magg_29 = New System.Data.DataColumn("E7Magg_29", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE7Magg_29)
            dcE7c1 = New System.Data.DataColumn("E7c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE7c1)
            ' The E7 run is E7Quote, E7Magg, E7Magg_29, E7c1 and then E7, and the E8 run below has
            ' the same shape with E8Oneri first. Code that treats both runs by position must keep
            ' them in step when a column is added to either one.
            dcE7 = New System.Data.DataColumn("E7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE7)
            dcE8Oneri = New System.Data.DataColumn("E8Oneri", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE8Oneri)
            dcE8Magg = New System.Data.DataColumn("E8Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE8Magg)
            dcE8Magg_29 = New System.Data.DataColumn("E8Magg_29", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE8Magg_29)
            dcE8c1 = New System.Data.DataColumn("E8c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE8c1)
            dcE8 = New System.Data.DataColumn("E8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE8)
            dcE9 = New System.Data.DataColumn("E9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE9)
            dcE10AltreSpe = New System.Data.DataColumn("E10AltreSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE10AltreSpe)
            dcE10SpeManDed = New System.Data.DataColumn("E10SpeManDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE10SpeManDed)
            ' E10 sits between E10SpeManDed and E10DiCuiBeni rather than at the end of its run.
            ' When Columns is walked by ordinal, the bare name is therefore no reliable marker for
            ' the last column of a group.
            dcE10 = New System.Data.DataColumn("E10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE10)
            dcE10DiCuiBeni = New System.Data.DataColumn("E10DiCuiBeni", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE10DiCuiBeni)
            dcE11CoCoCo = New System.Data.DataColumn("E11CoCoCo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE11CoCoCo)
            dcE11 = New System.Data.DataColumn("E11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE11)
            dcE12DiCui = New System.Data.DataColumn("E12DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE12DiCui)
            dcE12 = New System.Data.DataColumn("E12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE12)
            dcE13 = New System.Data.DataColumn("E13", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE13)
            dcE14 = New System.Data.DataColumn("E14", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE14)
            dcE15Altre = New System.Data.DataColumn("E15Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE15Altre)
            dcE15_75 = New System.Data.DataColumn("E15_75", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE15_75)
            dcE15SpeseNoAdd = New System.Data.DataColumn("E15SpeseNoAdd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE15SpeseNoAdd)
            dcE15SpeseAdd = New System.Data.DataColumn("E15SpeseAdd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE15SpeseAdd)
            dcE15 = New System.Data.DataColumn("E15", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE15)
            dcE16Man = New System.Data.DataColumn("E16Man", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE16Man)
            ' As with E10, E16 sits inside its run, with E16Man before it and E16Altre and E16Ded
            ' after it.
            dcE16 = New System.Data.DataColumn("E16", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE16)
            dcE16Altre = New System.Data.DataColumn("E16Altre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE16Altre)
            dcE16Ded = New System.Data.DataColumn("E16Ded", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE16Ded)
            dcE17SpeAlbMan = New System.Data.DataColumn("E17SpeAlbMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17SpeAlbMan)
            dcE17AltreSpe = New System.Data.DataColumn("E17AltreSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17AltreSpe)
            dcE17SpeAlb = New System.Data.DataColumn("E17SpeAlb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17SpeAlb)
            dcE17SpeForm = New System.Data.DataColumn("E17SpeForm", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17SpeForm)
            dcE17SpeServizi = New System.Data.DataColumn("E17SpeServizi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17SpeServizi)
            dcE17SpeServiziCalc = New System.Data.DataColumn("E17SpeServiziCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' E17SpeServiziCalc is stored just like E17SpeServizi beside it. The two can hold
            ' different values, and nothing in the table keeps one in line with the other.
            Me.Columns.Add(dcE17SpeServiziCalc)
            dcE17 = New System.Data.DataColumn("E17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE17)
            dcE18 = New System.Data.DataColumn("E18", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE18)
            dcE19Altro = New System.Data.DataColumn("E19Altro", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19Altro)
            dcE19Costi = New System.Data.DataColumn("E19Costi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19Costi)
            dcE19FlagIrap = New System.Data.DataColumn("E19FlagIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' E19FlagIrap is Short while the columns around it are Long, and E19FlagIrapDip below
            ' is Short too. Unlike FLAG and FlagEdit, which are one-character strings, these two
            ' hold numbers, and the column checks no set of allowed values beyond the Short range.
            Me.Columns.Add(dcE19FlagIrap)
            dcE19IrapDed = New System.Data.DataColumn("E19IrapDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' E19IrapDed comes right after E19FlagIrap, and E19IrapDip right after E19FlagIrapDip.
            ' Column order is the only link between each flag and its neighbour; the schema ties
            ' them together in no other way.
            Me.Columns.Add(dcE19IrapDed)
            dcE19FlagIrapDip = New System.Data.DataColumn("E19FlagIrapDip", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19FlagIrapDip)
            dcE19IrapDip = New System.Data.DataColumn("E19IrapDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19IrapDip)
            dcE19IMU = New System.Data.DataColumn("E19IMU", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19IMU)
            dcE19 = New System.Data.DataColumn("E19", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE19)
            dcE20 = New System.Data.DataColumn("E20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE20)
            dcE21 = New System.Data.DataColumn("E21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE21)
            dcE22 = New System.Data.DataColumn("E22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE22)
            dcE23 = New System.Data.DataColumn("E23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE23)
            dcE23Trust = New System.Data.DataColumn("E23Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' E23Trust follows E23 and E24Trust follows E24, each as a separate Long column. The
            ' table neither sums nor derives either one from its neighbour.
            Me.Columns.Add(dcE23Trust)
            dcE24 = New System.Data.DataColumn("E24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE24)
            dcE24Trust = New System.Data.DataColumn("E24Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE24Trust)
            ' The suffixes _17 to _22 repeat one pair of columns per suffix. The Cos5, Spe5, Ded5
            ' and Res5 group below uses the same six suffixes, so a suffix added or dropped here
            ' has a counterpart there.
            dcC_GGPeriodo_17 = New System.Data.DataColumn("C_GGPeriodo_17", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The twelve C_GG columns alternate by suffix: C_GGPeriodo_17, C_GGAnnoSol_17, then
            ' the _18 pair, and so on up to _22. Both columns of each pair are Short, so a value
            ' above 32767 fits neither.
            Me.Columns.Add(dcC_GGPeriodo_17)
            dcC_GGAnnoSol_17 = New System.Data.DataColumn("C_GGAnnoSol_17", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGAnnoSol_17)
            dcC_GGPeriodo_18 = New System.Data.DataColumn("C_GGPeriodo_18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGPeriodo_18)
            dcC_GGAnnoSol_18 = New System.Data.DataColumn("C_GGAnnoSol_18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGAnnoSol_18)
            dcC_GGPeriodo_19 = New System.Data.DataColumn("C_GGPeriodo_19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGPeriodo_19)
            dcC_GGAnnoSol_19 = New System.Data.DataColumn("C_GGAnnoSol_19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGAnnoSol_19)
            dcC_GGPeriodo_20 = New System.Data.DataColumn("C_GGPeriodo_20", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGPeriodo_20)
            dcC_GGAnnoSol_20 = New System.Data.DataColumn("C_GGAnnoSol_20", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGAnnoSol_20)
            dcC_GGPeriodo_21 = New System.Data.DataColumn("C_GGPeriodo_21", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGPeriodo_21)
            dcC_GGAnnoSol_21 = New System.Data.DataColumn("C_GGAnnoSol_21", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGAnnoSol_21)
            dcC_GGPeriodo_22 = New System.Data.DataColumn("C_GGPeriodo_22", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_GGPeriodo_22)
            dcC_GGAnnoSol_22 = New System.Data.DataColumn("C_GGAnnoSol_22", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Suffix 17 appears only in this C_GG group and the Cos5 group below. Suffixes 18 to
            ' 22 reappear in the Calc_C columns and as first suffixes of the C_xx_yy grid.
            Me.Columns.Add(dcC_GGAnnoSol_22)
            ' Decimal columns impose no precision or scale, so any rounding is left to the code
            ' that fills them.
            dcC_Cos5_17 = New System.Data.DataColumn("C_Cos5_17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The 24 columns of this group are added suffix by suffix, four per suffix in the
            ' fixed order Cos5, Spe5, Ded5, Res5, so C_Res5_17 has a lower ordinal than C_Cos5_18.
            ' Each Res5 column is stored, not computed from the three before it.
            Me.Columns.Add(dcC_Cos5_17)
            dcC_Spe5_17 = New System.Data.DataColumn("C_Spe5_17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_17)
            dcC_Ded5_17 = New System.Data.DataColumn("C_Ded5_17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_17)
            dcC_Res5_17 = New System.Data.DataColumn("C_Res5_17", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal keeps 28 to 29 significant digits and remembers its scale. So 1.50 and 1.5
            ' compare equal but can display differently after a save and load.
            Me.Columns.Add(dcC_Res5_17)
            dcC_Cos5_18 = New System.Data.DataColumn("C_Cos5_18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Cos5_18)
            dcC_Spe5_18 = New System.Data.DataColumn("C_Spe5_18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_18)
            dcC_Ded5_18 = New System.Data.DataColumn("C_Ded5_18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_18)
            dcC_Res5_18 = New System.Data.DataColumn("C_Res5_18", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Res5_18)
            dcC_Cos5_19 = New System.Data.DataColumn("C_Cos5_19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Cos5_19)
            dcC_Spe5_19 = New System.Data.DataColumn("C_Spe5_19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_19)
            dcC_Ded5_19 = New System.Data.DataColumn("C_Ded5_19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_19)
            dcC_Res5_19 = New System.Data.DataColumn("C_Res5_19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Res5_19)
            dcC_Cos5_20 = New System.Data.DataColumn("C_Cos5_20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Cos5_20)
            dcC_Spe5_20 = New System.Data.DataColumn("C_Spe5_20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_20)
            dcC_Ded5_20 = New System.Data.DataColumn("C_Ded5_20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_20)
            dcC_Res5_20 = New System.Data.DataColumn("C_Res5_20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Res5_20)
            dcC_Cos5_21 = New System.Data.DataColumn("C_Cos5_21", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Cos5_21)
            dcC_Spe5_21 = New System.Data.DataColumn("C_Spe5_21", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_21)
            dcC_Ded5_21 = New System.Data.DataColumn("C_Ded5_21", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_21)
            dcC_Res5_21 = New System.Data.DataColumn("C_Res5_21", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Res5_21)
            dcC_Cos5_22 = New System.Data.DataColumn("C_Cos5_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Cos5_22)
            dcC_Spe5_22 = New System.Data.DataColumn("C_Spe5_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Spe5_22)
            dcC_Ded5_22 = New System.Data.DataColumn("C_Ded5_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Ded5_22)
            dcC_Res5_22 = New System.Data.DataColumn("C_Res5_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Res5_22)
            ' C_Plus_22 to C_Plus_27 span 22 to 27. This is the same range as the C_Tot columns
            ' and as the second suffix of the C_xx_yy columns.
            dcC_Plus_22 = New System.Data.DataColumn("C_Plus_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The C_Plus columns, like every numeric column in this table, carry no range check
            ' beyond their type. Negative values are accepted as readily as positive ones.
            Me.Columns.Add(dcC_Plus_22)
            dcC_Plus_23 = New System.Data.DataColumn("C_Plus_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Plus_23)
            dcC_Plus_24 = New System.Data.DataColumn("C_Plus_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Plus_24)
            dcC_Plus_25 = New System.Data.DataColumn("C_Plus_25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Plus_25)
            dcC_Plus_26 = New System.Data.DataColumn("C_Plus_26", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Plus_26)
            dcC_Plus_27 = New System.Data.DataColumn("C_Plus_27", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Plus_27)
            ' Calc_C_18 to Calc_C_23 give one Short per value 18 to 23. These are the same values
            ' used as the first suffix of the C_xx_yy columns below.
            dcCalc_C_18 = New System.Data.DataColumn("Calc_C_18", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The Calc_C columns are Short, unlike the Decimal grid whose first suffixes they
            ' share. A value with a fraction assigned here is converted to a whole number,
            ' dropping the fraction.
            Me.Columns.Add(dcCalc_C_18)
            dcCalc_C_19 = New System.Data.DataColumn("Calc_C_19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C_19)
            dcCalc_C_20 = New System.Data.DataColumn("Calc_C_20", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C_20)
            dcCalc_C_21 = New System.Data.DataColumn("Calc_C_21", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C_21)
            dcCalc_C_22 = New System.Data.DataColumn("Calc_C_22", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C_22)
            dcCalc_C_23 = New System.Data.DataColumn("Calc_C_23", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C_23)
            ' The C_xx_yy columns follow a fixed grid. For a first suffix a, the second suffix
            ' runs from the larger of a and 22 up to a + 4. So a = 18 gives only C_18_22, and a =
            ' 20 gives C_20_22, C_20_23 and C_20_24. For a = 23 the grid starts at 23 and gives
            ' C_23_23 through C_23_27.
            dcC_18_22 = New System.Data.DataColumn("C_18_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The grid holds 20 columns: one for a = 18, then 2, 3, 4 and 5 for 19 to 22, and 5
            ' for 23. For a up to 22 the count is a - 17. Columns are added in order of first
            ' suffix, so C_19_23 has a lower ordinal than C_20_22. Every name starts with a letter
            ' and uses only letters, digits and underscores, so it is written to XML unchanged.
            Me.Columns.Add(dcC_18_22)
            dcC_19_22 = New System.Data.DataColumn("C_19_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_19_22)
            dcC_19_23 = New System.Data.DataColumn("C_19_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_19_23)
            dcC_20_22 = New System.Data.DataColumn("C_20_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_20_22)
            dcC_20_23 = New System.Data.DataColumn("C_20_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_20_23)
            dcC_20_24 = New System.Data.DataColumn("C_20_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_20_24)
            ' For a = 21 the lower bound is 22, the larger of 21 and 22, and the upper bound is 21
            ' + 4 = 25. That gives C_21_22 through C_21_25, four columns.
            dcC_21_22 = New System.Data.DataColumn("C_21_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_21_22)
            dcC_21_23 = New System.Data.DataColumn("C_21_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_21_23)
            dcC_21_24 = New System.Data.DataColumn("C_21_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_21_24)
            dcC_21_25 = New System.Data.DataColumn("C_21_25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_21_25)
            ' At a = 22 both bounds move together: the run starts at 22 itself and ends at 26,
            ' five columns. From this point on every run keeps that length.
            dcC_22_22 = New System.Data.DataColumn("C_22_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_22_22)
            dcC_22_23 = New System.Data.DataColumn("C_22_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_22_23)
            dcC_22_24 = New System.Data.DataColumn("C_22_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_22_24)
            dcC_22_25 = New System.Data.DataColumn("C_22_25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_22_25)
            dcC_22_26 = New System.Data.DataColumn("C_22_26", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_22_26)
            dcC_23_23 = New System.Data.DataColumn("C_23_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_23_23)
            dcC_23_24 = New System.Data.DataColumn("C_23_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_23_24)
            dcC_23_25 = New System.Data.DataColumn("C_23_25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_23_25)
            dcC_23_26 = New System.Data.DataColumn("C_23_26", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_23_26)
            ' C_23_27 is the only grid column with second suffix 27, matching C_Plus_27 and
            ' C_Tot_27. For a = 22 the run stops at 26.
            dcC_23_27 = New System.Data.DataColumn("C_23_27", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_23_27)
            ' One C_Tot column exists for each second suffix of the grid above, 22 to 27.
            dcC_Tot_22 = New System.Data.DataColumn("C_Tot_22", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' No expression links C_Tot_22 to the grid columns ending in _22 or to any other
            ' column. After a grid value changes, C_Tot_22 keeps its old content until code
            ' assigns it again.
            Me.Columns.Add(dcC_Tot_22)
            dcC_Tot_23 = New System.Data.DataColumn("C_Tot_23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Tot_23)
            dcC_Tot_24 = New System.Data.DataColumn("C_Tot_24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Tot_24)
            dcC_Tot_25 = New System.Data.DataColumn("C_Tot_25", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Tot_25)
            dcC_Tot_26 = New System.Data.DataColumn("C_Tot_26", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Tot_26)
            dcC_Tot_27 = New System.Data.DataColumn("C_Tot_27", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Tot_27)
            dcC_Annota1 = New System.Data.DataColumn("C_Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            ' C_Annota1 and C_Annota2 allow 60 characters each, the widest limit in the table.
            ' They are separate columns, so the table does not split longer text across them;
            ' whichever column receives text over 60 characters refuses it.
            dcC_Annota1.MaxLength = 60
            Me.Columns.Add(dcC_Annota1)
            dcC_Annota2 = New System.Data.DataColumn("C_Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_Annota2.MaxLength = 60
            Me.Columns.Add(dcC_Annota2)
            dcS44 = New System.Data.DataColumn("S44", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS44)
            dcS45 = New System.Data.DataColumn("S45", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS45)
            dcS46 = New System.Data.DataColumn("S46", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS46)
            dcS47 = New System.Data.DataColumn("S47", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS47)
            dcE21Rip_Ires = New System.Data.DataColumn("E21Rip_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE21Rip_Ires)
            dcMaggVal = New System.Data.DataColumn("MaggVal", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' MaggVal is Long, while CalcMaggVal, added further down, is Short. The table keeps no
            ' link between the two.
            Me.Columns.Add(dcMaggVal)
            dcRipE21 = New System.Data.DataColumn("RipE21", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' RipE21 is a Short between two Long columns. Code that copies values across this
            ' stretch by position must convert between the types, and a Long above 32767 cannot be
            ' stored here.
            Me.Columns.Add(dcRipE21)
            dcE21_Ires = New System.Data.DataColumn("E21_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' E21_Ires, E22_Ires, E23_Ires and E23Trust_Ires form a second set of Long columns
            ' beside E21, E22, E23 and E23Trust, but E24 and E24Trust have no counterpart. Each
            ' pair is independent, so assigning E21 leaves E21_Ires unchanged.
            Me.Columns.Add(dcE21_Ires)
            dcE22_Ires = New System.Data.DataColumn("E22_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE22_Ires)
            dcE23_Ires = New System.Data.DataColumn("E23_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE23_Ires)
            dcE23Trust_Ires = New System.Data.DataColumn("E23Trust_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE23Trust_Ires)
            ' ForzaDati, QuadroChiuso and EsenteIva, like FLAG and FlagEdit, are one-character
            ' strings rather than Boolean. The column accepts any single character and does not
            ' restrict which one.
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            dcQuadroChiuso = New System.Data.DataColumn("QuadroChiuso", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQuadroChiuso.MaxLength = 1
            Me.Columns.Add(dcQuadroChiuso)
            dcCalcMaggVal = New System.Data.DataColumn("CalcMaggVal", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcMaggVal)
            dcH_ValBeniStr = New System.Data.DataColumn("H_ValBeniStr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_ValBeniStr)
            dcEsenteIva = New System.Data.DataColumn("EsenteIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsenteIva.MaxLength = 1
            Me.Columns.Add(dcEsenteIva)
            dcVolAff = New System.Data.DataColumn("VolAff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVolAff)
            dcAltreOp = New System.Data.DataColumn("AltreOp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreOp)
            dcG17_StudiB = New System.Data.DataColumn("G17_StudiB", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG17_StudiB)
            dcIva = New System.Data.DataColumn("Iva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIva)
            dcSplitPayment = New System.Data.DataColumn("SplitPayment", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSplitPayment)
            dcIvaDiCuiAnniPrec = New System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Iva, SplitPayment, IvaDiCuiAnniPrec and IvaDiCuiAnnoCorr are independent Long
            ' columns. The table checks no arithmetic relation among them or with AltraIva below.
            Me.Columns.Add(dcIvaDiCuiAnniPrec)
            dcIvaDiCuiAnnoCorr = New System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnnoCorr)
            dcG19_StudiC = New System.Data.DataColumn("G19_StudiC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG19_StudiC)
            dcAltraIva = New System.Data.DataColumn("AltraIva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltraIva)
            ' Third of the three key columns, at most three characters. It carries no "PK" entry
            ' in ExtendedProperties, although the constraint below includes it.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc shares ChiaveCustom's three-character width. It is added long after the
            ' other two key columns, yet the constraint lists it third, so its place in the key
            ' does not follow its ordinal.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered locally: each new row gets the next value from seed 1 in
            ' steps of 1, so the first three rows added to an empty table receive 1, 2 and 3.
            ' AllowDBNull False never blocks a new row here because the counter always fills the
            ' value. No constraint covers this column, however, and it is not ReadOnly, so an
            ' assigned value can repeat one already in use.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Because AllowDBNull is False, DBNull cannot be stored later either. Setting
            ' Sys_Identity to DBNull.Value on a row already in the table raises a
            ' NoNullAllowedException by the time the edit ends.
            dcSys_Identity.AllowDBNull = False
            ' The counter belongs to this DataTable instance. A separate instance keeps its own
            ' counter, so rows from two instances can carry the same Sys_Identity values.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            ' The counter never moves back. If rows 1, 2 and 3 are added and row 3 is then
            ' removed, the next new row still receives 4, so gaps in Sys_Identity are expected.
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic rejects DBNull yet has no default and no AutoIncrement. A new row must
            ' have it assigned before Rows.Add, otherwise the add raises NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is Integer. Under Option Strict Off a string such as "12" assigned to it
            ' is converted to 12, while "12a" cannot be converted and the assignment raises an
            ' error.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added, so it has the highest ordinal among the columns
            ' created here. A column appended after it would take the next ordinal without moving
            ' any existing one.
            Me.Columns.Add(dcSys_NumDic)
            ' The final argument True makes this constraint the table's primary key on
            ' ChiavePadre, ChiaveCustom and Sys_NumArc. That also makes those three columns reject
            ' DBNull. A row whose three values equal another row's raises a ConstraintException on
            ' add or edit, with strings compared under the table's CaseSensitive setting. While
            ' the DataSet has EnforceConstraints off, the check waits until it is switched back
            ' on. The constraint must be added after all three columns are in Me.Columns, because
            ' a constraint on columns outside the table cannot be added. Example:
            ' ("0001","A01","001") and ("0001","A01","002") can coexist, but a second
            ' ("0001","A01","001") is rejected.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_015", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, true))
        End Sub
        
    End Class
    
End Class
