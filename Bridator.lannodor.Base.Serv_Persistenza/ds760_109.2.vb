' Defines the column layout of one table inside a typed DataSet. InitClass creates every
' DataColumn with its data type and, for strings, a length limit. It adds the columns to the table
' in a fixed order, then adds a three-column unique constraint that serves as the primary key. The
' read-only properties return the same DataColumn objects that InitClass stored in fields, and
' those fields are the only state the two parts share, so InitClass must run before an accessor
' returns anything other than Nothing. Option Strict Off allows implicit narrowing conversions
' here, so type mismatches show up at run time, when a value reaches a column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_109
    Inherits DataSetBase
    
    Partial Public Class _760_109DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole schema in one pass and must run only once per table instance, because
        ''' adding a second column with a name already in Columns throws DuplicateNameException. The
        ''' unique constraint comes last because every column it names must already belong to this
        ''' table when it is added.
        ''' </summary>
        Private Sub InitClass()
            
            ' The third argument, Nothing, means the column has no expression, so it holds stored
            ' values rather than computed ones. MappingType.Element makes XML serialization write
            ' the value as a child element of the row; every column in this method uses the same
            ' two arguments.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            
            ' For a String column, MaxLength is checked when a value is assigned, and a longer
            ' value raises an exception instead of being truncated. For example, "AB" is rejected
            ' here while "A", an empty string or DBNull are accepted.
            dcFLAG.MaxLength = 1
            
            ' Columns.Add gives each column the next Ordinal, so FLAG is index 0, DatVar index 1,
            ' OraVar index 2, and so on. Moving or inserting a column anywhere in this method
            ' shifts the index of every column added after it.
            Columns.Add(dcFLAG)
            
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            
            ' A six-character limit; a seventh character makes the assignment fail rather than
            ' being cut off.
            dcDatVar.MaxLength = 6
            
            Columns.Add(dcDatVar)
            
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            
            ' A four-character limit on this string, enforced the same way as for the other String
            ' columns.
            dcOraVar.MaxLength = 4
            
            Columns.Add(dcOraVar)
            
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcFlagEdit.MaxLength = 1
            
            Columns.Add(dcFlagEdit)
            
            ' The first of the two columns marked with a "PK" entry. Its four-character limit also
            ' caps this part of the composite key.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcChiavePadre.MaxLength = 4
            
            ' ExtendedProperties is a free-form property bag that ADO.NET itself does not act on.
            ' This "PK" entry is only a marker for code that reads it, and the real key
            ' enforcement comes from the constraint added at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            
            Columns.Add(dcChiavePadre)
            
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            
            ' Three characters at most, so together with ChiavePadre (4) and Sys_NumArc (3) a key
            ' value spans at most ten characters across its three parts.
            dcChiaveCustom.MaxLength = 3
            
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            
            Columns.Add(dcChiaveCustom)
            
            ' Short maps to Int16, whose range is -32768 to 32767. A value outside that range,
            ' such as 40000, fails when assigned instead of wrapping around.
            dcCalc_T = New DataColumn("Calc_T", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcCalc_T)
            
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcForzaDati.MaxLength = 1
            
            Columns.Add(dcForzaDati)
            
            ' Long maps to Int64. The T amount columns store whole numbers only, and Decimal is
            ' used further down just for the Rata columns.
            dcT1DiCui = New DataColumn("T1DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT1DiCui)
            
            dcT1 = New DataColumn("T1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT1)
            
            dcT2DiCui = New DataColumn("T2DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT2DiCui)
            
            ' Unlike most T columns, this one and T2CostoAff are single-character strings, not
            ' numbers, so code that totals the T columns has to skip them.
            dcT2CostoRid = New DataColumn("T2CostoRid", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcT2CostoRid.MaxLength = 1
            
            Columns.Add(dcT2CostoRid)
            
            dcT2CostoAff = New DataColumn("T2CostoAff", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcT2CostoAff.MaxLength = 1
            
            Columns.Add(dcT2CostoAff)
            
            dcT2 = New DataColumn("T2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT2)
            
            dcT3Minusv = New DataColumn("T3Minusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT3Minusv)
            
            dcT3 = New DataColumn("T3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT3)
            
            ' Another Int16 column in the same range as Calc_T, placed just before the T4 amounts
            ' it sits beside.
            dcCalc_T4 = New DataColumn("Calc_T4", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcCalc_T4)
            
            dcT4 = New DataColumn("T4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT4)
            
            dcT4AltroC2 = New DataColumn("T4AltroC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT4AltroC2)
            
            dcT4AltroC3 = New DataColumn("T4AltroC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT4AltroC3)
            
            dcT5DiCui = New DataColumn("T5DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT5DiCui)
            
            dcT5 = New DataColumn("T5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT5)
            
            dcT6 = New DataColumn("T6", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT6)
            
            dcT7 = New DataColumn("T7", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT7)
            
            dcT8 = New DataColumn("T8", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT8)
            
            dcT10 = New DataColumn("T10", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT10)
            
            dcT11 = New DataColumn("T11", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT11)
            
            dcT21DiCui = New DataColumn("T21DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT21DiCui)
            
            dcT21DiCuiPart = New DataColumn("T21DiCuiPart", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT21DiCuiPart)
            
            dcT21 = New DataColumn("T21", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT21)
            
            ' T22CostoAff is Short, while T2CostoAff above is a one-character String. A value such
            ' as "S" fits T2CostoAff but fails conversion here, so the two similarly named columns
            ' cannot take the same data.
            dcT22CostoAff = New DataColumn("T22CostoAff", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT22CostoAff)
            
            ' A single-character string column; like every String column, it accepts DBNull unless
            ' something else forbids it.
            dcT22Bar = New DataColumn("T22Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcT22Bar.MaxLength = 1
            
            Columns.Add(dcT22Bar)
            
            dcT22DiCui = New DataColumn("T22DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT22DiCui)
            
            dcT22DiCuiPart = New DataColumn("T22DiCuiPart", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT22DiCuiPart)
            
            dcT22 = New DataColumn("T22", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT22)
            
            dcT23Minusv = New DataColumn("T23Minusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT23Minusv)
            
            dcT23 = New DataColumn("T23", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT23)
            
            ' Int16 like the other Calc_ columns, so values beyond 32767 are rejected on
            ' assignment.
            dcCalc_T24 = New DataColumn("Calc_T24", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcCalc_T24)
            
            dcT24 = New DataColumn("T24", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT24)
            
            dcT24AltroC2 = New DataColumn("T24AltroC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT24AltroC2)
            
            dcT24AltroC3 = New DataColumn("T24AltroC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT24AltroC3)
            
            ' T24 has three AltroC columns (C2 to C4), while T4 above has only C2 and C3. Code
            ' that handles both groups cannot assume the same number of columns in each.
            dcT24AltroC4 = New DataColumn("T24AltroC4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT24AltroC4)
            
            dcT25DiCui = New DataColumn("T25DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT25DiCui)
            
            dcT25 = New DataColumn("T25", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT25)
            
            dcT26 = New DataColumn("T26", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT26)
            
            dcT27 = New DataColumn("T27", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT27)
            
            dcT28 = New DataColumn("T28", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT28)
            
            dcT29 = New DataColumn("T29", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT29)
            
            dcT30 = New DataColumn("T30", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT30)
            
            dcT31 = New DataColumn("T31", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT31)
            
            ' A one-character string limit, the same shape as T22Bar.
            dcT32Bar = New DataColumn("T32Bar", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcT32Bar.MaxLength = 1
            
            Columns.Add(dcT32Bar)
            
            dcT32 = New DataColumn("T32", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT32)
            
            dcT33Minusv = New DataColumn("T33Minusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT33Minusv)
            
            dcT33 = New DataColumn("T33", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT33)
            
            dcT34 = New DataColumn("T34", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT34)
            
            dcT35DiCui = New DataColumn("T35DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT35DiCui)
            
            dcT35 = New DataColumn("T35", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT35)
            
            dcT36 = New DataColumn("T36", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT36)
            
            dcT37 = New DataColumn("T37", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT37)
            
            dcT38 = New DataColumn("T38", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT38)
            
            dcT39 = New DataColumn("T39", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT39)
            
            ' A count-style Int16 column; values above 32767 fail on assignment.
            dcNumModSezIII = New DataColumn("NumModSezIII", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcNumModSezIII)
            
            dcT63Minusv = New DataColumn("T63Minusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT63Minusv)
            
            dcT63Plusv = New DataColumn("T63Plusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT63Plusv)
            
            dcT64_1 = New DataColumn("T64_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT64_1)
            
            dcT64_2 = New DataColumn("T64_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT64_2)
            
            dcT64_3 = New DataColumn("T64_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT64_3)
            
            dcT64_4 = New DataColumn("T64_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT64_4)
            
            dcT66Trust = New DataColumn("T66Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT66Trust)
            
            dcT66 = New DataColumn("T66", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT66)
            
            dcT67 = New DataColumn("T67", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT67)
            
            dcT81DiCui = New DataColumn("T81DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT81DiCui)
            
            dcT81 = New DataColumn("T81", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT81)
            
            dcT82DiCui = New DataColumn("T82DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT82DiCui)
            
            dcT82 = New DataColumn("T82", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT82)
            
            ' A String column limited to one character, set among Long columns of the T83 group.
            dcT83_Costo = New DataColumn("T83_Costo", GetType(String), Nothing, System.Data.MappingType.Element)
            
            dcT83_Costo.MaxLength = 1
            
            Columns.Add(dcT83_Costo)
            
            dcT83DiCui = New DataColumn("T83DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT83DiCui)
            
            dcT83 = New DataColumn("T83", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT83)
            
            dcT84DiCui = New DataColumn("T84DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT84DiCui)
            
            dcT84 = New DataColumn("T84", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT84)
            
            dcT85Minusv = New DataColumn("T85Minusv", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT85Minusv)
            
            dcT85 = New DataColumn("T85", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT85)
            
            ' Another Int16 Calc_ column, enforced the same way as Calc_T and Calc_T4.
            dcCalc_T86 = New DataColumn("Calc_T86", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcCalc_T86)
            
            dcT86 = New DataColumn("T86", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT86)
            
            dcT87 = New DataColumn("T87", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT87)
            
            dcT87Trust = New DataColumn("T87Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT87Trust)
            
            dcT88 = New DataColumn("T88", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT88)
            
            ' The last Calc_ column; it is Int16 like the others.
            dcCalc_T_Minus = New DataColumn("Calc_T_Minus", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcCalc_T_Minus)
            
            ' T92 opens a nine-column group: four _Ecc18 to _Ecc21_Ins columns, then c1 to c5. The
            ' T93, T94, T95 and T96 groups below repeat exactly this shape, giving 45 Long columns
            ' in a row.
            dcT92_Ecc18_Ins = New DataColumn("T92_Ecc18_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92_Ecc18_Ins)
            
            dcT92_Ecc19_Ins = New DataColumn("T92_Ecc19_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92_Ecc19_Ins)
            
            dcT92_Ecc20_Ins = New DataColumn("T92_Ecc20_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92_Ecc20_Ins)
            
            dcT92_Ecc21_Ins = New DataColumn("T92_Ecc21_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92_Ecc21_Ins)
            
            dcT92c1 = New DataColumn("T92c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92c1)
            
            dcT92c2 = New DataColumn("T92c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92c2)
            
            dcT92c3 = New DataColumn("T92c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92c3)
            
            dcT92c4 = New DataColumn("T92c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92c4)
            
            dcT92c5 = New DataColumn("T92c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT92c5)
            
            ' The same nine columns as the T92 group, so the ordinals of one group and the next
            ' differ by 9 for matching members.
            dcT93_Ecc18_Ins = New DataColumn("T93_Ecc18_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93_Ecc18_Ins)
            
            dcT93_Ecc19_Ins = New DataColumn("T93_Ecc19_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93_Ecc19_Ins)
            
            dcT93_Ecc20_Ins = New DataColumn("T93_Ecc20_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93_Ecc20_Ins)
            
            dcT93_Ecc21_Ins = New DataColumn("T93_Ecc21_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93_Ecc21_Ins)
            
            dcT93c1 = New DataColumn("T93c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93c1)
            
            dcT93c2 = New DataColumn("T93c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93c2)
            
            dcT93c3 = New DataColumn("T93c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93c3)
            
            dcT93c4 = New DataColumn("T93c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93c4)
            
            dcT93c5 = New DataColumn("T93c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT93c5)
            
            ' T94 group: four _Ecc_Ins columns followed by c1 to c5, all Int64.
            dcT94_Ecc18_Ins = New DataColumn("T94_Ecc18_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94_Ecc18_Ins)
            
            dcT94_Ecc19_Ins = New DataColumn("T94_Ecc19_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94_Ecc19_Ins)
            
            dcT94_Ecc20_Ins = New DataColumn("T94_Ecc20_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94_Ecc20_Ins)
            
            dcT94_Ecc21_Ins = New DataColumn("T94_Ecc21_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94_Ecc21_Ins)
            
            dcT94c1 = New DataColumn("T94c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94c1)
            
            dcT94c2 = New DataColumn("T94c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94c2)
            
            dcT94c3 = New DataColumn("T94c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94c3)
            
            dcT94c4 = New DataColumn("T94c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94c4)
            
            dcT94c5 = New DataColumn("T94c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT94c5)
            
            ' T95 group, following the same nine-column order as the groups before it.
            dcT95_Ecc18_Ins = New DataColumn("T95_Ecc18_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95_Ecc18_Ins)
            
            dcT95_Ecc19_Ins = New DataColumn("T95_Ecc19_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95_Ecc19_Ins)
            
            dcT95_Ecc20_Ins = New DataColumn("T95_Ecc20_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95_Ecc20_Ins)
            
            dcT95_Ecc21_Ins = New DataColumn("T95_Ecc21_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95_Ecc21_Ins)
            
            dcT95c1 = New DataColumn("T95c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95c1)
            
            dcT95c2 = New DataColumn("T95c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95c2)
            
            dcT95c3 = New DataColumn("T95c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95c3)
            
            dcT95c4 = New DataColumn("T95c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95c4)
            
            dcT95c5 = New DataColumn("T95c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT95c5)
            
            ' The last of the five nine-column groups; adding a column inside any group shifts the
            ' ordinals of every later group.
            dcT96_Ecc18_Ins = New DataColumn("T96_Ecc18_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96_Ecc18_Ins)
            
            dcT96_Ecc19_Ins = New DataColumn("T96_Ecc19_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96_Ecc19_Ins)
            
            dcT96_Ecc20_Ins = New DataColumn("T96_Ecc20_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96_Ecc20_Ins)
            
            dcT96_Ecc21_Ins = New DataColumn("T96_Ecc21_Ins", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96_Ecc21_Ins)
            
            dcT96c1 = New DataColumn("T96c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96c1)
            
            dcT96c2 = New DataColumn("T96c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96c2)
            
            dcT96c3 = New DataColumn("T96c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96c3)
            
            dcT96c4 = New DataColumn("T96c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96c4)
            
            dcT96c5 = New DataColumn("T96c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT96c5)
            
            ' T103 has bridator own three-column shape and does not follow the nine-column pattern
            ' above.
            dcT103EccImpSost = New DataColumn("T103EccImpSost", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT103EccImpSost)
            
            dcT103c1 = New DataColumn("T103c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT103c1)
            
            dcT103c2 = New DataColumn("T103c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT103c2)
            
            ' A plain Int64 amount, with its own Trust companion column just after it, in the same
            ' way as T66Trust and T87Trust.
            dcT104 = New DataColumn("T104", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT104)
            
            dcT104Trust = New DataColumn("T104Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcT104Trust)
            
            ' Another Int16 count column, in the same range as NumModSezIII and NumModCrypto.
            dcNumModPartR = New DataColumn("NumModPartR", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcNumModPartR)
            
            ' Decimal keeps fractional amounts exactly, so for example 100.25 is stored and read
            ' back unchanged, unlike the Long columns, which hold only whole numbers.
            dcRataI_IS = New DataColumn("RataI_IS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataI_IS)
            
            ' TotImpDaVers is Long while the Rata columns around it are Decimal. A total computed
            ' from Rata values must be a whole number before it goes here.
            dcTotImpDaVers = New DataColumn("TotImpDaVers", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcTotImpDaVers)
            
            ' Stored as Int16; the column itself puts no limit on which values in that range are
            ' used.
            dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcProvenienza)
            
            ' RataII_2 and RataIII_2 share the Decimal type of RataI_IS, so the three can be
            ' summed without losing precision.
            dcRataII_2 = New DataColumn("RataII_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataII_2)
            
            dcRataIII_2 = New DataColumn("RataIII_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataIII_2)
            
            ' A second set of three Rata columns, with the same Decimal types as the first set.
            dcRataI_IS_2 = New DataColumn("RataI_IS_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataI_IS_2)
            
            dcRataII_2_2 = New DataColumn("RataII_2_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataII_2_2)
            
            dcRataIII_2_2 = New DataColumn("RataIII_2_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataIII_2_2)
            
            ' Int16, so values above 32767 are rejected when assigned.
            dcNumModCrypto = New DataColumn("NumModCrypto", GetType(Short), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcNumModCrypto)
            
            ' Long, matching TotImpDaVers, so a value moves between the two without conversion.
            dcTotImpDaVers_VIII = New DataColumn("TotImpDaVers_VIII", GetType(Long), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcTotImpDaVers_VIII)
            
            ' Decimal like the other Rata columns. Keep the _VIII set the same type as bridator
            ' counterparts so values move between them without loss.
            dcRataI_IS_VIII = New DataColumn("RataI_IS_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataI_IS_VIII)
            
            dcRataII_2_VIII = New DataColumn("RataII_2_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataII_2_VIII)
            
            ' This completes the three Decimal _VIII Rata columns that mirror the RataI_IS,
            ' RataII_2 and RataIII_2 set.
            dcRataIII_2_VIII = New DataColumn("RataIII_2_VIII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            
            Columns.Add(dcRataIII_2_VIII)
            
            ' Sys_NumArc carries no "PK" entry yet is the third column of the unique key.
            ' Changing bridator length or type also changes what counts as a duplicate record.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            
            ' Three characters at most, so a longer value fails on assignment before any key check
            ' takes place.
            dcSys_NumArc.MaxLength = 3
            
            Columns.Add(dcSys_NumArc)
            
            ' AutoIncrement gives each new row the next number from this column's counter: with
            ' seed 1 and step 1, the first row gets 1 and the next row gets 2. The counter does
            ' not go back after a delete, so removing row 3 and adding a new row gives that row 4.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            
            ' Rejecting DBNull does not block inserts, because the autoincrement fills in a value
            ' for every new row.
            dcSys_Identity.AllowDBNull = False
            
            dcSys_Identity.AutoIncrement = True
            
            dcSys_Identity.AutoIncrementSeed = 1
            
            dcSys_Identity.AutoIncrementStep = 1
            
            Columns.Add(dcSys_Identity)
            
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            
            ' With AllowDBNull False and no default or autoincrement, Sys_NumDic starts as DBNull.
            ' Any row added without an explicit value for it is rejected with
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            
            Columns.Add(dcSys_NumDic)
            
            ' The final True marks the constraint as the primary key, so the table's PrimaryKey
            ' becomes these three columns and they also reject DBNull. For example, a second row
            ' with ChiavePadre "A1", ChiaveCustom "001" and Sys_NumArc "001" raises
            ' ConstraintException, while the same pair with Sys_NumArc "002" is accepted. String
            ' comparison follows the table's CaseSensitive setting, which is False by default.
            Constraints.Add(New UniqueConstraint("Uqc760_109", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
            
        End Sub
        
        ''' <summary>
        ''' Returns the column object stored by InitClass, so callers can index rows by column
        ''' instead of by name. It returns Nothing if InitClass has not run yet.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' The six-character DatVar column. The accessors below follow the same pattern and add no
        ''' checks of their own.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the first key column. Bridator values take part in the unique constraint and cannot
        ''' be DBNull.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' The second key column. It shares the primary-key rules of ChiavePadre, and its values
        ''' are limited to three characters.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' The Int16 column; its range limit applies to any value written through the returned
        ''' column.
        ''' </summary>
        Public ReadOnly Property Calc_TColumn() As DataColumn
            Get
                Return dcCalc_T
            End Get
        End Property
        
        ''' <summary>
        ''' The one-character ForzaDati column, returned as created.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property T1DiCuiColumn() As DataColumn
            Get
                Return dcT1DiCui
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Int64 T1 column, which holds whole numbers only.
        ''' </summary>
        Public ReadOnly Property T1Column() As DataColumn
            Get
                Return dcT1
            End Get
        End Property
        
        Public ReadOnly Property T2DiCuiColumn() As DataColumn
            Get
                Return dcT2DiCui
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a one-character String column, although most of the T columns around it are
        ''' numeric.
        ''' </summary>
        Public ReadOnly Property T2CostoRidColumn() As DataColumn
            Get
                Return dcT2CostoRid
            End Get
        End Property
        
        Public ReadOnly Property T2CostoAffColumn() As DataColumn
            Get
                Return dcT2CostoAff
            End Get
        End Property
        
        Public ReadOnly Property T2Column() As DataColumn
            Get
                Return dcT2
            End Get
        End Property
        
        Public ReadOnly Property T3MinusvColumn() As DataColumn
            Get
                Return dcT3Minusv
            End Get
        End Property
        
        Public ReadOnly Property T3Column() As DataColumn
            Get
                Return dcT3
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Int16 Calc_T4 column, not a Long column like its T4 neighbours.
        ''' </summary>
        Public ReadOnly Property Calc_T4Column() As DataColumn
            Get
                Return dcCalc_T4
            End Get
        End Property
        
        Public ReadOnly Property T4Column() As DataColumn
            Get
                Return dcT4
            End Get
        End Property
        
        ''' <summary>
        ''' The first of the two AltroC columns for T4, both of them Int64.
        ''' </summary>
        Public ReadOnly Property T4AltroC2Column() As DataColumn
            Get
                Return dcT4AltroC2
            End Get
        End Property
        
        Public ReadOnly Property T4AltroC3Column() As DataColumn
            Get
                Return dcT4AltroC3
            End Get
        End Property
        
        Public ReadOnly Property T5DiCuiColumn() As DataColumn
            Get
                Return dcT5DiCui
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the T5 total column; T5DiCui is exposed separately by the property above it.
        ''' </summary>
        Public ReadOnly Property T5Column() As DataColumn
            Get
                Return dcT5
            End Get
        End Property
        
        Public ReadOnly Property T6Column() As DataColumn
            Get
                Return dcT6
            End Get
        End Property
        
        Public ReadOnly Property T7Column() As DataColumn
            Get
                Return dcT7
            End Get
        End Property
        
        Public ReadOnly Property T8Column() As DataColumn
            Get
                Return dcT8
            End Get
        End Property
        
        ''' <summary>
        ''' Returns T10, added right after T8, because no T9 column is created in InitClass.
        ''' </summary>
        Public ReadOnly Property T10Column() As DataColumn
            Get
                Return dcT10
            End Get
        End Property
        
    End Class
    
End Class
