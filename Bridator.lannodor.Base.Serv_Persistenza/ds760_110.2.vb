' Builds the column layout of a typed data table nested inside the dataset class ds760_110.
' InitClass creates each column with its name, its CLR type and, for text columns, a maximum
' length. It keeps each column in its matching dc field and appends it to the table's column
' collection, so the order of the statements is the order of the column ordinals. Once every
' column exists, it adds one unique constraint over ChiavePadre, ChiaveCustom and Sys_NumArc and
' makes that constraint the primary key. No column has an expression, and only Sys_Identity fills
' itself, so every amount and total is stored exactly as written by whoever fills the row;
' InitClass must run once per table instance, because adding a column whose name already exists is
' rejected by the column collection.
Option Strict Off
Option Explicit On


Partial Public Class ds760_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_110DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Runs straight through with no branches, creating columns in a fixed sequence and adding
        ''' the key last. Nothing here removes columns, so if any step throws (for example a
        ''' duplicate name), the columns added before it stay in the table.
        ''' </summary>
        Private Sub InitClass()
            ' Each column takes four arguments: the name used for lookups and serialization, the
            ' stored type, Nothing as the expression so the column holds written values instead of
            ' computing them, and MappingType.Element so that XML output writes the value as a
            ' child element rather than an attribute.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength applies only to text; assigning a longer string raises an
            ' ArgumentException on the row, so "AB" cannot go into FLAG. The numeric columns below
            ' have no such limit and are bounded only by their CLR type.
            Me.dcFLAG.MaxLength = 1
            ' Add appends at the end, so among the columns added here FLAG comes first, DatVar
            ' second, and so on down to Sys_NumDic; any code that reads rows by ordinal depends on
            ' this exact sequence.
            MyBase.Columns.Add(Me.dcFLAG)

            ' DatVar and OraVar are plain strings of up to six and four characters; the table does
            ' not parse them, so any format check has to happen in the code that writes them.
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' ChiavePadre is the first of the three key columns, and its four-character limit caps
            ' the first part of every key.
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a marker stored in the column's ExtendedProperties, readable
            ' by code that inspects columns; by itself it enforces nothing. Uniqueness comes only
            ' from the constraint added at the end of this method, and of the three key columns
            ' only ChiavePadre and ChiaveCustom carry this marker.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            ' ChiaveCustom is the second key part, at most three characters long; with ChiavePadre
            ' and Sys_NumArc, a full key holds at most ten characters of text.
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' Forza, like FLAG and FlagEdit, is a one-character string rather than a Boolean, so
            ' the table accepts any single character in it and leaves the meaning of each value to
            ' the code that reads it.
            Me.dcForza = New Global.System.Data.DataColumn("Forza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcForza.MaxLength = 1
            MyBase.Columns.Add(Me.dcForza)

            ' Calc_D is the only Short column, so it holds whole numbers from -32768 to 32767; a
            ' value such as 40000 cannot be stored, and the assignment fails instead of wrapping.
            Me.dcCalc_D = New Global.System.Data.DataColumn("Calc_D", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_D)

            ' The six D1_Agr to D6_Nor pairs and TotDNor use Decimal, so fractional amounts keep
            ' their exact decimal digits, unlike the Long columns further down, which store whole
            ' numbers only.
            Me.dcD1_Agr = New Global.System.Data.DataColumn("D1_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD1_Agr)

            Me.dcD1_Nor = New Global.System.Data.DataColumn("D1_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD1_Nor)

            Me.dcD2_Agr = New Global.System.Data.DataColumn("D2_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD2_Agr)

            Me.dcD2_Nor = New Global.System.Data.DataColumn("D2_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD2_Nor)

            Me.dcD3_Agr = New Global.System.Data.DataColumn("D3_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD3_Agr)

            Me.dcD3_Nor = New Global.System.Data.DataColumn("D3_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD3_Nor)

            Me.dcD4_Agr = New Global.System.Data.DataColumn("D4_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD4_Agr)

            Me.dcD4_Nor = New Global.System.Data.DataColumn("D4_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD4_Nor)

            Me.dcD5_Agr = New Global.System.Data.DataColumn("D5_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD5_Agr)

            Me.dcD5_Nor = New Global.System.Data.DataColumn("D5_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD5_Nor)

            Me.dcD6_Agr = New Global.System.Data.DataColumn("D6_Agr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD6_Agr)

            Me.dcD6_Nor = New Global.System.Data.DataColumn("D6_Nor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD6_Nor)

            ' TotDNor has no expression, so the table does not add the six _Nor columns into it;
            ' when any of them changes, the writer must update TotDNor as well.
            Me.dcTotDNor = New Global.System.Data.DataColumn("TotDNor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotDNor)

            ' The NumCapi columns come in pairs, NumCapiK followed by NumCapiNK, all of type Long.
            ' They are not added in numeric order: after the pair for 1 come the pairs for 2, 25,
            ' 3, 26, 4, 27 and so on through 23 and 46, and the pair for 24 comes last.
            Me.dcNumCapi1 = New Global.System.Data.DataColumn("NumCapi1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi1)

            Me.dcNumCapiN1 = New Global.System.Data.DataColumn("NumCapiN1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN1)

            Me.dcNumCapi2 = New Global.System.Data.DataColumn("NumCapi2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi2)

            Me.dcNumCapiN2 = New Global.System.Data.DataColumn("NumCapiN2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN2)

            ' Worked example of that order: counting FLAG as position 0, NumCapi1 sits at 21,
            ' NumCapi2 at 23, NumCapi25 at 25 and NumCapi3 at 27. A loop over ordinals therefore
            ' visits 25 before 3, and only access by name or by dc field follows the numbers.
            Me.dcNumCapi25 = New Global.System.Data.DataColumn("NumCapi25", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi25)

            Me.dcNumCapiN25 = New Global.System.Data.DataColumn("NumCapiN25", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN25)

            ' From here on, each low pair K is followed by the pair K+23: 3 with 26, 4 with 27,
            ' ending with 23 and 46.
            Me.dcNumCapi3 = New Global.System.Data.DataColumn("NumCapi3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi3)

            Me.dcNumCapiN3 = New Global.System.Data.DataColumn("NumCapiN3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN3)

            Me.dcNumCapi26 = New Global.System.Data.DataColumn("NumCapi26", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi26)

            Me.dcNumCapiN26 = New Global.System.Data.DataColumn("NumCapiN26", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN26)

            Me.dcNumCapi4 = New Global.System.Data.DataColumn("NumCapi4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi4)

            Me.dcNumCapiN4 = New Global.System.Data.DataColumn("NumCapiN4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN4)

            Me.dcNumCapi27 = New Global.System.Data.DataColumn("NumCapi27", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi27)

            Me.dcNumCapiN27 = New Global.System.Data.DataColumn("NumCapiN27", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN27)

            Me.dcNumCapi5 = New Global.System.Data.DataColumn("NumCapi5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi5)

            Me.dcNumCapiN5 = New Global.System.Data.DataColumn("NumCapiN5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN5)

            Me.dcNumCapi28 = New Global.System.Data.DataColumn("NumCapi28", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi28)

            Me.dcNumCapiN28 = New Global.System.Data.DataColumn("NumCapiN28", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN28)

            Me.dcNumCapi6 = New Global.System.Data.DataColumn("NumCapi6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi6)

            Me.dcNumCapiN6 = New Global.System.Data.DataColumn("NumCapiN6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN6)

            Me.dcNumCapi29 = New Global.System.Data.DataColumn("NumCapi29", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi29)

            Me.dcNumCapiN29 = New Global.System.Data.DataColumn("NumCapiN29", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN29)

            Me.dcNumCapi7 = New Global.System.Data.DataColumn("NumCapi7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi7)

            Me.dcNumCapiN7 = New Global.System.Data.DataColumn("NumCapiN7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN7)

            Me.dcNumCapi30 = New Global.System.Data.DataColumn("NumCapi30", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi30)

            Me.dcNumCapiN30 = New Global.System.Data.DataColumn("NumCapiN30", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN30)

            Me.dcNumCapi8 = New Global.System.Data.DataColumn("NumCapi8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi8)

            Me.dcNumCapiN8 = New Global.System.Data.DataColumn("NumCapiN8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN8)

            Me.dcNumCapi31 = New Global.System.Data.DataColumn("NumCapi31", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi31)

            Me.dcNumCapiN31 = New Global.System.Data.DataColumn("NumCapiN31", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN31)

            Me.dcNumCapi9 = New Global.System.Data.DataColumn("NumCapi9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi9)

            Me.dcNumCapiN9 = New Global.System.Data.DataColumn("NumCapiN9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN9)

            Me.dcNumCapi32 = New Global.System.Data.DataColumn("NumCapi32", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi32)

            Me.dcNumCapiN32 = New Global.System.Data.DataColumn("NumCapiN32", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN32)

            Me.dcNumCapi10 = New Global.System.Data.DataColumn("NumCapi10", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi10)

            Me.dcNumCapiN10 = New Global.System.Data.DataColumn("NumCapiN10", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN10)

            Me.dcNumCapi33 = New Global.System.Data.DataColumn("NumCapi33", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi33)

            Me.dcNumCapiN33 = New Global.System.Data.DataColumn("NumCapiN33", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN33)

            Me.dcNumCapi11 = New Global.System.Data.DataColumn("NumCapi11", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi11)

            Me.dcNumCapiN11 = New Global.System.Data.DataColumn("NumCapiN11", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN11)

            Me.dcNumCapi34 = New Global.System.Data.DataColumn("NumCapi34", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi34)

            Me.dcNumCapiN34 = New Global.System.Data.DataColumn("NumCapiN34", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN34)

            Me.dcNumCapi12 = New Global.System.Data.DataColumn("NumCapi12", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi12)

            Me.dcNumCapiN12 = New Global.System.Data.DataColumn("NumCapiN12", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN12)

            Me.dcNumCapi35 = New Global.System.Data.DataColumn("NumCapi35", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi35)

            Me.dcNumCapiN35 = New Global.System.Data.DataColumn("NumCapiN35", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN35)

            Me.dcNumCapi13 = New Global.System.Data.DataColumn("NumCapi13", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi13)

            Me.dcNumCapiN13 = New Global.System.Data.DataColumn("NumCapiN13", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN13)

            Me.dcNumCapi36 = New Global.System.Data.DataColumn("NumCapi36", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi36)

            Me.dcNumCapiN36 = New Global.System.Data.DataColumn("NumCapiN36", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN36)

            Me.dcNumCapi14 = New Global.System.Data.DataColumn("NumCapi14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi14)

            Me.dcNumCapiN14 = New Global.System.Data.DataColumn("NumCapiN14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN14)

            Me.dcNumCapi37 = New Global.System.Data.DataColumn("NumCapi37", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi37)

            Me.dcNumCapiN37 = New Global.System.Data.DataColumn("NumCapiN37", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN37)

            Me.dcNumCapi15 = New Global.System.Data.DataColumn("NumCapi15", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi15)

            Me.dcNumCapiN15 = New Global.System.Data.DataColumn("NumCapiN15", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN15)

            Me.dcNumCapi38 = New Global.System.Data.DataColumn("NumCapi38", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi38)

            Me.dcNumCapiN38 = New Global.System.Data.DataColumn("NumCapiN38", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN38)

            Me.dcNumCapi16 = New Global.System.Data.DataColumn("NumCapi16", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi16)

            Me.dcNumCapiN16 = New Global.System.Data.DataColumn("NumCapiN16", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN16)

            Me.dcNumCapi39 = New Global.System.Data.DataColumn("NumCapi39", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi39)

            Me.dcNumCapiN39 = New Global.System.Data.DataColumn("NumCapiN39", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN39)

            Me.dcNumCapi17 = New Global.System.Data.DataColumn("NumCapi17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi17)

            Me.dcNumCapiN17 = New Global.System.Data.DataColumn("NumCapiN17", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN17)

            Me.dcNumCapi40 = New Global.System.Data.DataColumn("NumCapi40", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi40)

            Me.dcNumCapiN40 = New Global.System.Data.DataColumn("NumCapiN40", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN40)

            Me.dcNumCapi18 = New Global.System.Data.DataColumn("NumCapi18", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi18)

            Me.dcNumCapiN18 = New Global.System.Data.DataColumn("NumCapiN18", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN18)

            Me.dcNumCapi41 = New Global.System.Data.DataColumn("NumCapi41", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi41)

            Me.dcNumCapiN41 = New Global.System.Data.DataColumn("NumCapiN41", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN41)

            Me.dcNumCapi19 = New Global.System.Data.DataColumn("NumCapi19", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi19)

            Me.dcNumCapiN19 = New Global.System.Data.DataColumn("NumCapiN19", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN19)

            Me.dcNumCapi42 = New Global.System.Data.DataColumn("NumCapi42", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi42)

            Me.dcNumCapiN42 = New Global.System.Data.DataColumn("NumCapiN42", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN42)

            Me.dcNumCapi20 = New Global.System.Data.DataColumn("NumCapi20", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi20)

            Me.dcNumCapiN20 = New Global.System.Data.DataColumn("NumCapiN20", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN20)

            Me.dcNumCapi43 = New Global.System.Data.DataColumn("NumCapi43", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi43)

            Me.dcNumCapiN43 = New Global.System.Data.DataColumn("NumCapiN43", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN43)

            Me.dcNumCapi21 = New Global.System.Data.DataColumn("NumCapi21", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi21)

            Me.dcNumCapiN21 = New Global.System.Data.DataColumn("NumCapiN21", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN21)

            Me.dcNumCapi44 = New Global.System.Data.DataColumn("NumCapi44", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi44)

            Me.dcNumCapiN44 = New Global.System.Data.DataColumn("NumCapiN44", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN44)

            Me.dcNumCapi22 = New Global.System.Data.DataColumn("NumCapi22", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi22)

            Me.dcNumCapiN22 = New Global.System.Data.DataColumn("NumCapiN22", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN22)

            Me.dcNumCapi45 = New Global.System.Data.DataColumn("NumCapi45", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi45)

            Me.dcNumCapiN45 = New Global.System.Data.DataColumn("NumCapiN45", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN45)

            Me.dcNumCapi23 = New Global.System.Data.DataColumn("NumCapi23", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi23)

            Me.dcNumCapiN23 = New Global.System.Data.DataColumn("NumCapiN23", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN23)

            Me.dcNumCapi46 = New Global.System.Data.DataColumn("NumCapi46", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi46)

            Me.dcNumCapiN46 = New Global.System.Data.DataColumn("NumCapiN46", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN46)

            ' The pair for 24 has no higher partner and closes the block, at positions 111 and 112
            ' by the count given above.
            Me.dcNumCapi24 = New Global.System.Data.DataColumn("NumCapi24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapi24)

            Me.dcNumCapiN24 = New Global.System.Data.DataColumn("NumCapiN24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumCapiN24)

            ' TotParz and TotB are stored Long values with no link to the NumCapi columns, so they
            ' change only when set directly.
            Me.dcTotParz = New Global.System.Data.DataColumn("TotParz", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotParz)

            Me.dcTotB = New Global.System.Data.DataColumn("TotB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotB)

            ' CodifNew takes up to 6 characters and DesAtNew up to 46. A longer description fails
            ' on assignment instead of being cut, so callers copying free text must shorten it to
            ' 46 characters first.
            Me.dcCodifNew = New Global.System.Data.DataColumn("CodifNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodifNew.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodifNew)

            Me.dcDesAtNew = New Global.System.Data.DataColumn("DesAtNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesAtNew.MaxLength = 46
            MyBase.Columns.Add(Me.dcDesAtNew)

            ' D2 to D5 are Long, while D6TotPro, D6TerPro and D7 below are Decimal. A fractional
            ' number written into a Long column is converted to a whole number, so its fraction is
            ' lost.
            Me.dcD2 = New Global.System.Data.DataColumn("D2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD2)

            Me.dcD3 = New Global.System.Data.DataColumn("D3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD3)

            Me.dcD4 = New Global.System.Data.DataColumn("D4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD4)

            Me.dcD5 = New Global.System.Data.DataColumn("D5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD5)

            Me.dcD6TotPro = New Global.System.Data.DataColumn("D6TotPro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD6TotPro)

            Me.dcD6TerPro = New Global.System.Data.DataColumn("D6TerPro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD6TerPro)

            Me.dcD7 = New Global.System.Data.DataColumn("D7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD7)

            Me.dcD8 = New Global.System.Data.DataColumn("D8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD8)

            Me.dcD9 = New Global.System.Data.DataColumn("D9", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD9)

            ' The D10 block has six detail columns followed by D10 itself, all Long and all stored
            ' separately. The table keeps no link between D10 and the details before it, so
            ' changing one does not change the other.
            Me.dcD10Agri = New Global.System.Data.DataColumn("D10Agri", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10Agri)

            Me.dcD10Prod = New Global.System.Data.DataColumn("D10Prod", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10Prod)

            Me.dcD10Forn = New Global.System.Data.DataColumn("D10Forn", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10Forn)

            Me.dcD10CommPiante = New Global.System.Data.DataColumn("D10CommPiante", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10CommPiante)

            Me.dcD10EnergiaRinnov = New Global.System.Data.DataColumn("D10EnergiaRinnov", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10EnergiaRinnov)

            Me.dcD10EnoOleo = New Global.System.Data.DataColumn("D10EnoOleo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10EnoOleo)

            Me.dcD10 = New Global.System.Data.DataColumn("D10", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD10)

            Me.dcD11 = New Global.System.Data.DataColumn("D11", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD11)

            Me.dcD12 = New Global.System.Data.DataColumn("D12", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD12)

            Me.dcD14 = New Global.System.Data.DataColumn("D14", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD14)

            ' PerdAnno, PerdPiena and PerdDiCui, like every Long column here, accept negative and
            ' positive whole numbers alike; the table sets no sign or range beyond the limits of
            ' Long.
            Me.dcPerdAnno = New Global.System.Data.DataColumn("PerdAnno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdAnno)

            Me.dcPerdPiena = New Global.System.Data.DataColumn("PerdPiena", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdPiena)

            Me.dcPerdDiCui = New Global.System.Data.DataColumn("PerdDiCui", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdDiCui)

            Me.dcD15 = New Global.System.Data.DataColumn("D15", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD15)

            ' D16Redd and D16_Trust, followed by RitAcc and RitAccRN_Trust, are independent Long
            ' columns; the table never adds the Trust values into the others, so any combination
            ' is left to the code that reads the row.
            Me.dcD16Redd = New Global.System.Data.DataColumn("D16Redd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD16Redd)

            Me.dcD16_Trust = New Global.System.Data.DataColumn("D16_Trust", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcD16_Trust)

            Me.dcRitAcc = New Global.System.Data.DataColumn("RitAcc", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRitAcc)

            Me.dcRitAccRN_Trust = New Global.System.Data.DataColumn("RitAccRN_Trust", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRitAccRN_Trust)

            ' The _Rid and _Ires columns, like every numeric column here, allow DBNull. An amount
            ' that was never set reads back as DBNull rather than zero, and converting it with
            ' CLng or CDec throws, so readers must test for DBNull first.
            Me.dcRedd_Rid = New Global.System.Data.DataColumn("Redd_Rid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedd_Rid)

            Me.dcPerdAnno_Rid = New Global.System.Data.DataColumn("PerdAnno_Rid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdAnno_Rid)

            Me.dcPerPiena_Ires = New Global.System.Data.DataColumn("PerPiena_Ires", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerPiena_Ires)

            Me.dcDiCui_Ires = New Global.System.Data.DataColumn("DiCui_Ires", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiCui_Ires)

            Me.dcPerdImp_Rid = New Global.System.Data.DataColumn("PerdImp_Rid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerdImp_Rid)

            Me.dcReddTrust_Ires = New Global.System.Data.DataColumn("ReddTrust_Ires", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddTrust_Ires)

            Me.dcRedRid_Ires = New Global.System.Data.DataColumn("RedRid_Ires", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedRid_Ires)

            ' This starts three matching groups with suffixes _1, _2 and _3, each of six columns:
            ' Tipo (2 characters), Stato (1), AnnDecor (4), AnnRich (4), Pr (2) and an income
            ' amount of type Long. A fourth entry would need six more columns.
            Me.dcAgevTerrTipo_1 = New Global.System.Data.DataColumn("AgevTerrTipo_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrTipo_1.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrTipo_1)

            Me.dcAgevTerrStato_1 = New Global.System.Data.DataColumn("AgevTerrStato_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrStato_1.MaxLength = 1
            MyBase.Columns.Add(Me.dcAgevTerrStato_1)

            ' AnnDecor and AnnRich are text, not numbers, so sorting or comparing them works on
            ' characters: "999" sorts after "1000" because '9' comes after '1'.
            Me.dcAgevTerrAnnDecor_1 = New Global.System.Data.DataColumn("AgevTerrAnnDecor_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnDecor_1.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnDecor_1)

            Me.dcAgevTerrAnnRich_1 = New Global.System.Data.DataColumn("AgevTerrAnnRich_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnRich_1.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnRich_1)

            Me.dcAgevTerrPr_1 = New Global.System.Data.DataColumn("AgevTerrPr_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrPr_1.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrPr_1)

            ' The income column of each group is named AvegTerrReddito_n, with "Aveg" where the
            ' other five columns of the group use "Agev". Lookups by name must use this exact
            ' spelling.
            Me.dcAvegTerrReddito_1 = New Global.System.Data.DataColumn("AvegTerrReddito_1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAvegTerrReddito_1)

            ' The second group repeats the first column for column with the same lengths; each
            ' group sets its own lengths, so changing one group's limits leaves the others as they
            ' are.
            Me.dcAgevTerrTipo_2 = New Global.System.Data.DataColumn("AgevTerrTipo_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrTipo_2.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrTipo_2)

            Me.dcAgevTerrStato_2 = New Global.System.Data.DataColumn("AgevTerrStato_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrStato_2.MaxLength = 1
            MyBase.Columns.Add(Me.dcAgevTerrStato_2)

            Me.dcAgevTerrAnnDecor_2 = New Global.System.Data.DataColumn("AgevTerrAnnDecor_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnDecor_2.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnDecor_2)

            Me.dcAgevTerrAnnRich_2 = New Global.System.Data.DataColumn("AgevTerrAnnRich_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnRich_2.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnRich_2)

            Me.dcAgevTerrPr_2 = New Global.System.Data.DataColumn("AgevTerrPr_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrPr_2.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrPr_2)

            Me.dcAvegTerrReddito_2 = New Global.System.Data.DataColumn("AvegTerrReddito_2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAvegTerrReddito_2)

            Me.dcAgevTerrTipo_3 = New Global.System.Data.DataColumn("AgevTerrTipo_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrTipo_3.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrTipo_3)

            Me.dcAgevTerrStato_3 = New Global.System.Data.DataColumn("AgevTerrStato_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrStato_3.MaxLength = 1
            MyBase.Columns.Add(Me.dcAgevTerrStato_3)

            Me.dcAgevTerrAnnDecor_3 = New Global.System.Data.DataColumn("AgevTerrAnnDecor_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnDecor_3.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnDecor_3)

            Me.dcAgevTerrAnnRich_3 = New Global.System.Data.DataColumn("AgevTerrAnnRich_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrAnnRich_3.MaxLength = 4
            MyBase.Columns.Add(Me.dcAgevTerrAnnRich_3)

            Me.dcAgevTerrPr_3 = New Global.System.Data.DataColumn("AgevTerrPr_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAgevTerrPr_3.MaxLength = 2
            MyBase.Columns.Add(Me.dcAgevTerrPr_3)

            Me.dcAvegTerrReddito_3 = New Global.System.Data.DataColumn("AvegTerrReddito_3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAvegTerrReddito_3)

            ' AgevTerrTotReddito is stored, not derived from the three income columns; an unused
            ' group leaves its income column as DBNull, which a summing reader has to handle
            ' itself.
            Me.dcAgevTerrTotReddito = New Global.System.Data.DataColumn("AgevTerrTotReddito", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAgevTerrTotReddito)

            ' The S-suffixed columns from RicProv_S24 to RisConOrigine_S47 are independent Long
            ' columns; the suffix is only part of the name, and the table neither orders nor
            ' checks anything by it.
            Me.dcRicProv_S24 = New Global.System.Data.DataColumn("RicProv_S24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicProv_S24)

            Me.dcRicProvAttIst_S25 = New Global.System.Data.DataColumn("RicProvAttIst_S25", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicProvAttIst_S25)

            Me.dcSpeseCompNeg_S26 = New Global.System.Data.DataColumn("SpeseCompNeg_S26", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeseCompNeg_S26)

            Me.dcRisAnteTrasf_S44 = New Global.System.Data.DataColumn("RisAnteTrasf_S44", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRisAnteTrasf_S44)

            Me.dcRisDivCopPerd_S45 = New Global.System.Data.DataColumn("RisDivCopPerd_S45", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRisDivCopPerd_S45)

            Me.dcRisSenzaOrigine_S46 = New Global.System.Data.DataColumn("RisSenzaOrigine_S46", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRisSenzaOrigine_S46)

            Me.dcRisConOrigine_S47 = New Global.System.Data.DataColumn("RisConOrigine_S47", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRisConOrigine_S47)

            ' Sys_NumArc is the third part of the unique key. Bridator three-character limit
            ' applies before the key check, so a longer value fails on assignment, not as a
            ' duplicate.
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity fills itself: AutoIncrement with seed 1 and step 1 gives the first new
            ' row 1, the second 2 and the third 3, so AllowDBNull False is met without the caller
            ' writing anything. It is not part of the unique key, so if a value is written by
            ' hand, the table does not reject two rows with the same number.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic is non-nullable but has no DefaultValue and no AutoIncrement, so bridator
            ' default is DBNull. A row added without an explicit value raises
            ' NoNullAllowedException. Callers must set it before Rows.Add.
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The constraint covers ChiavePadre, ChiaveCustom and Sys_NumArc in that order, and
            ' True makes it the primary key. It has to come after all three columns have been
            ' added, because a constraint naming columns outside the table is rejected. From then
            ' on, a row that repeats all three values of an existing row raises a
            ' ConstraintException when added or edited. Rows.Find takes the key values in this
            ' same order, for example Find(New Object() {"P001", "C01", "001"}). Whether letter
            ' case separates two keys follows the table's CaseSensitive setting, and as a primary
            ' key it also makes the three columns refuse DBNull.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_110", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

    End Class

End Class
