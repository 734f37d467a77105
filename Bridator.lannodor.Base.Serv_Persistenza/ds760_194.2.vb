' Defines the column layout of one table inside a typed data set. InitClass creates every column
' and sets its type and length limit. It adds each column in a fixed order and then installs a
' composite unique key over three text keys and two system numbers. The read-only properties hand
' out the same DataColumn objects that InitClass stored in fields, so callers can address a column
' by object instead of by name string. InitClass has to run before any of those properties is read
' or any row is added, because until then the fields are Nothing and the table has no columns.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports System.Data
Imports System.Collections

Partial Public Class ds760_194
    Inherits DataSetBase

    '---------------------------------------------------------------------
    Partial Public Class _760_194DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Column Definitions"

        ''' <summary>
        ''' Builds the whole schema in one pass. Each block creates a DataColumn, applies its
        ''' limits, then calls Columns.Add, so a column's ordinal equals its place in this sequence.
        ''' FLAG is ordinal 0, ChiavePadre 1, ChiaveCustom 2 and ChiaveMov 3. The last three,
        ''' Sys_Identity, Sys_ProcessId and Sys_UserNumber, are 97, 98 and 99, for 100 columns in
        ''' all. Code that reads rows by index depends on this order, and inserting a column
        ''' anywhere shifts every ordinal after it. Running the method twice on one table fails,
        ''' because Columns.Add refuses a second column whose name is already present.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG holds at most one character. MaxLength on a String column makes ADO.NET refuse
            ' a longer value when it is assigned, so setting "AB" throws an ArgumentException
            ' instead of truncating. No "PK" marker or key membership is given, so any number of
            ' rows may carry the same flag.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            ' ChiavePadre is the first of three text key columns and is capped at four characters.
            ' For example, "A001" is accepted and "A0012" is refused at assignment, so callers
            ' that build keys must keep them within the cap.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a marker stored in ExtendedProperties; ADO.NET attaches no
            ' behaviour of its own to that key. Only code that reads extended properties sees it.
            ' The key the table actually enforces is the UniqueConstraint added at the end of this
            ' method, and that key spans five columns, not just the three marked here.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            ' ChiaveCustom is capped at three characters, one fewer than ChiavePadre and
            ' ChiaveMov. A four-character value taken from either of those columns therefore
            ' cannot be stored here unchanged.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' ChiaveMov is the third column that carries the "PK" marker and has the same
            ' four-character cap as ChiavePadre. Together with the other two marked columns it
            ' forms the leading part of the five-column key.
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            ' ME27_CodFis is capped at 11 characters. Neither this column nor ME27_FisEst carries
            ' the "PK" marker or belongs to the unique key, so several rows may hold the same
            ' value without any error.
            dcME27_CodFis = New DataColumn("ME27_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcME27_CodFis.MaxLength = 11
            Columns.Add(dcME27_CodFis)

            ' ME27_FisEst allows up to 20 characters, nearly twice the cap of ME27_CodFis. A value
            ' that fits here does not necessarily fit in the other column.
            dcME27_FisEst = New DataColumn("ME27_FisEst", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcME27_FisEst.MaxLength = 20
            Columns.Add(dcME27_FisEst)

            ' The year is held as a string of at most four characters, so the table checks
            ' only bridator length. Any four characters are accepted, and no numeric range or
            ' format is enforced.
            dcME28_Anno = New DataColumn("ME28_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcME28_Anno.MaxLength = 4
            Columns.Add(dcME28_Anno)

            ' The amount columns are Long, with AllowDBNull left at bridator default of True. An
            ' amount that was never set is DBNull, not 0, so code that adds these columns
            ' together has to handle DBNull apart from zero. The third constructor argument is
            ' Nothing here and on every other column, so no column carries an Expression:
            ' every value is stored as given, never computed by the table.
            dcME28_ReddEst = New DataColumn("ME28_ReddEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' ME28_ReddEst opens a run of fifteen Long columns that ends with ME28_Debito. ME29
            ' and ME30 repeat the same fifteen suffixes in the same order, so name-building code
            ' can swap only the prefix. Storing a value outside the Long range, or text that does
            ' not convert to a number, fails at assignment.
            Columns.Add(dcME28_ReddEst)

            dcME28_ImpEst = New DataColumn("ME28_ImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_ImpEst)

            dcME28_ReddComp = New DataColumn("ME28_ReddComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_ReddComp)

            dcME28_CrArt165 = New DataColumn("ME28_CrArt165", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_CrArt165)

            dcME28_ImpLorda = New DataColumn("ME28_ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_ImpLorda)

            dcME28_EccImpNaz = New DataColumn("ME28_EccImpNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpNaz)

            dcME28_EccImpEst = New DataColumn("ME28_EccImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpEst)

            dcME28_EccImpNazPrec = New DataColumn("ME28_EccImpNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpNazPrec)

            dcME28_EccImpNazNeg = New DataColumn("ME28_EccImpNazNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpNazNeg)

            dcME28_CrEccNazPrec = New DataColumn("ME28_CrEccNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_CrEccNazPrec)

            dcME28_EccImpEstPrec = New DataColumn("ME28_EccImpEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpEstPrec)

            dcME28_CrEccEstPrec = New DataColumn("ME28_CrEccEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_CrEccEstPrec)

            dcME28_EccImpNazRes = New DataColumn("ME28_EccImpNazRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpNazRes)

            dcME28_EccImpEstRes = New DataColumn("ME28_EccImpEstRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_EccImpEstRes)

            dcME28_Debito = New DataColumn("ME28_Debito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME28_Debito)

            ' ME29_Anno follows the same four-character string rule as ME28_Anno. The fifteen Long
            ' columns that come after it use exactly the ME28 suffixes in the same order, ReddEst
            ' through Debito. Because the groups are parallel, code can reach the matching column
            ' of another group by changing only the ME28, ME29 or ME30 prefix. A column added to
            ' one group and not to the others would break such code.
            dcME29_Anno = New DataColumn("ME29_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcME29_Anno.MaxLength = 4
            Columns.Add(dcME29_Anno)

            dcME29_ReddEst = New DataColumn("ME29_ReddEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_ReddEst)

            dcME29_ImpEst = New DataColumn("ME29_ImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_ImpEst)

            dcME29_ReddComp = New DataColumn("ME29_ReddComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_ReddComp)

            dcME29_CrArt165 = New DataColumn("ME29_CrArt165", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_CrArt165)

            dcME29_ImpLorda = New DataColumn("ME29_ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_ImpLorda)

            dcME29_EccImpNaz = New DataColumn("ME29_EccImpNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpNaz)

            dcME29_EccImpEst = New DataColumn("ME29_EccImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpEst)

            dcME29_EccImpNazPrec = New DataColumn("ME29_EccImpNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpNazPrec)

            dcME29_EccImpNazNeg = New DataColumn("ME29_EccImpNazNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpNazNeg)

            dcME29_CrEccNazPrec = New DataColumn("ME29_CrEccNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_CrEccNazPrec)

            dcME29_EccImpEstPrec = New DataColumn("ME29_EccImpEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpEstPrec)

            dcME29_CrEccEstPrec = New DataColumn("ME29_CrEccEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_CrEccEstPrec)

            dcME29_EccImpNazRes = New DataColumn("ME29_EccImpNazRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpNazRes)

            dcME29_EccImpEstRes = New DataColumn("ME29_EccImpEstRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_EccImpEstRes)

            dcME29_Debito = New DataColumn("ME29_Debito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME29_Debito)

            ' ME30 is the third parallel year-plus-amounts group. With it, the three groups sit at
            ' ordinals 6 to 21, 22 to 37 and 38 to 53, sixteen columns each. Any change to one
            ' group's size shifts the ordinals of everything from here to Sys_UserNumber.
            dcME30_Anno = New DataColumn("ME30_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            'vincoli di colonna
            dcME30_Anno.MaxLength = 4
            Columns.Add(dcME30_Anno)

            dcME30_ReddEst = New DataColumn("ME30_ReddEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_ReddEst)

            dcME30_ImpEst = New DataColumn("ME30_ImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_ImpEst)

            dcME30_ReddComp = New DataColumn("ME30_ReddComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_ReddComp)

            dcME30_CrArt165 = New DataColumn("ME30_CrArt165", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_CrArt165)

            dcME30_ImpLorda = New DataColumn("ME30_ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_ImpLorda)

            dcME30_EccImpNaz = New DataColumn("ME30_EccImpNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpNaz)

            dcME30_EccImpEst = New DataColumn("ME30_EccImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpEst)

            dcME30_EccImpNazPrec = New DataColumn("ME30_EccImpNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpNazPrec)

            dcME30_EccImpNazNeg = New DataColumn("ME30_EccImpNazNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpNazNeg)

            dcME30_CrEccNazPrec = New DataColumn("ME30_CrEccNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_CrEccNazPrec)

            dcME30_EccImpEstPrec = New DataColumn("ME30_EccImpEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpEstPrec)

            dcME30_CrEccEstPrec = New DataColumn("ME30_CrEccEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_CrEccEstPrec)

            dcME30_EccImpNazRes = New DataColumn("ME30_EccImpNazRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpNazRes)

            dcME30_EccImpEstRes = New DataColumn("ME30_EccImpEstRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_EccImpEstRes)

            dcME30_Debito = New DataColumn("ME30_Debito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME30_Debito)

            ' The ME31 block is five Long columns with no year column. It has Credito where the
            ' yearly groups have Debito, and it has none of the ReddEst through EccImpEstPrec
            ' columns. Prefix-swapping code built for ME28 to ME30 cannot treat ME31 as a fourth
            ' year, because most of the names it would build do not exist in the table.
            dcME31_EccImpNaz = New DataColumn("ME31_EccImpNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME31_EccImpNaz)

            dcME31_EccImpEst = New DataColumn("ME31_EccImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME31_EccImpEst)

            dcME31_Credito = New DataColumn("ME31_Credito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME31_Credito)

            dcME31_EccImpNazRes = New DataColumn("ME31_EccImpNazRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME31_EccImpNazRes)

            dcME31_EccImpEstRes = New DataColumn("ME31_EccImpEstRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME31_EccImpEstRes)

            ' ME33_EccImpNazc1 to ME33_EccImpNazc9 are nine Long columns that differ only in their
            ' numeric suffix. Code can reach them by name in a loop, "ME33_EccImpNazc" & i with i
            ' from 1 to 9. They sit at ordinals 59 to 67.
            dcME33_EccImpNazc1 = New DataColumn("ME33_EccImpNazc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc1)

            dcME33_EccImpNazc2 = New DataColumn("ME33_EccImpNazc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc2)

            dcME33_EccImpNazc3 = New DataColumn("ME33_EccImpNazc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc3)

            dcME33_EccImpNazc4 = New DataColumn("ME33_EccImpNazc4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc4)

            dcME33_EccImpNazc5 = New DataColumn("ME33_EccImpNazc5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc5)

            dcME33_EccImpNazc6 = New DataColumn("ME33_EccImpNazc6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc6)

            dcME33_EccImpNazc7 = New DataColumn("ME33_EccImpNazc7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc7)

            dcME33_EccImpNazc8 = New DataColumn("ME33_EccImpNazc8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc8)

            dcME33_EccImpNazc9 = New DataColumn("ME33_EccImpNazc9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME33_EccImpNazc9)

            ' ME34_EccImpEstc1 to ME34_EccImpEstc9 mirror the ME33 set for the Est amounts. They
            ' have the same nine suffixes from 1 to 9 and sit at ordinals 68 to 76.
            dcME34_EccImpEstc1 = New DataColumn("ME34_EccImpEstc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc1)

            dcME34_EccImpEstc2 = New DataColumn("ME34_EccImpEstc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc2)

            dcME34_EccImpEstc3 = New DataColumn("ME34_EccImpEstc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc3)

            dcME34_EccImpEstc4 = New DataColumn("ME34_EccImpEstc4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc4)

            dcME34_EccImpEstc5 = New DataColumn("ME34_EccImpEstc5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc5)

            dcME34_EccImpEstc6 = New DataColumn("ME34_EccImpEstc6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc6)

            dcME34_EccImpEstc7 = New DataColumn("ME34_EccImpEstc7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc7)

            dcME34_EccImpEstc8 = New DataColumn("ME34_EccImpEstc8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc8)

            dcME34_EccImpEstc9 = New DataColumn("ME34_EccImpEstc9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME34_EccImpEstc9)

            ' The ME35 set starts at c2 and ends at c9, which makes eight columns, while ME33 and
            ' ME34 start at c1. A loop shared with those sets that builds "ME35_ImpNazResc" & i
            ' from 1 would ask for a name that is not in the table. Columns.Item with that name
            ' returns Nothing, and indexing a row with it throws an ArgumentException. Such a loop
            ' has to start at 2.
            dcME35_ImpNazResc2 = New DataColumn("ME35_ImpNazResc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc2)

            dcME35_ImpNazResc3 = New DataColumn("ME35_ImpNazResc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc3)

            dcME35_ImpNazResc4 = New DataColumn("ME35_ImpNazResc4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc4)

            dcME35_ImpNazResc5 = New DataColumn("ME35_ImpNazResc5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc5)

            dcME35_ImpNazResc6 = New DataColumn("ME35_ImpNazResc6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc6)

            dcME35_ImpNazResc7 = New DataColumn("ME35_ImpNazResc7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc7)

            dcME35_ImpNazResc8 = New DataColumn("ME35_ImpNazResc8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc8)

            dcME35_ImpNazResc9 = New DataColumn("ME35_ImpNazResc9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME35_ImpNazResc9)

            ' ME36_ImpEstResc2 to ME36_ImpEstResc9 repeat the ME35 range for the Est amounts.
            ' There are eight columns, again from c2 to c9 with no c1, at ordinals 85 to 92.
            dcME36_ImpEstResc2 = New DataColumn("ME36_ImpEstResc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc2)

            dcME36_ImpEstResc3 = New DataColumn("ME36_ImpEstResc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc3)

            dcME36_ImpEstResc4 = New DataColumn("ME36_ImpEstResc4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc4)

            dcME36_ImpEstResc5 = New DataColumn("ME36_ImpEstResc5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc5)

            dcME36_ImpEstResc6 = New DataColumn("ME36_ImpEstResc6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc6)

            dcME36_ImpEstResc7 = New DataColumn("ME36_ImpEstResc7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc7)

            dcME36_ImpEstResc8 = New DataColumn("ME36_ImpEstResc8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc8)

            dcME36_ImpEstResc9 = New DataColumn("ME36_ImpEstResc9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME36_ImpEstResc9)

            ' The four ME37 Long columns, at ordinals 93 to 96, close the amount section. Like the
            ' other amount columns they have no expression, so any total kept in them has to be
            ' written by the caller and is not recomputed from the ME33 to ME36 values.
            dcME37_TotNaz = New DataColumn("ME37_TotNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME37_TotNaz)

            dcME37_TotEst = New DataColumn("ME37_TotEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME37_TotEst)

            dcME37_Cred = New DataColumn("ME37_Cred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME37_Cred)

            dcME37_ValRif = New DataColumn("ME37_ValRif", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcME37_ValRif)

            ' Sys_Identity is a counter kept by the table itself. AutoIncrement with seed 1 and
            ' step 1 gives the first new row 1, the next row 2, and so on. The value is assigned
            ' when NewRow creates the row, so a row that is created and then discarded still uses
            ' up a number. AllowDBNull False stops the value from ever being cleared to DBNull.
            ' The column is not part of the unique key, so identity values play no part in
            ' deciding duplicates.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_ProcessId is a plain Int32 with no AutoIncrement, so the value comes only from
            ' whoever fills the row. Together with Sys_UserNumber it separates rows whose three
            ' text keys are equal.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)

            ' Sys_UserNumber is the last column added, at ordinal 99. It is also the last column
            ' of the unique key, so it is the fifth value Rows.Find expects.
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' The final True marks this constraint as the primary key, so these five columns, in
            ' this order, become the table's PrimaryKey. Rows.Find then takes five values:
            ' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId and Sys_UserNumber. For example,
            ' keys "A001", "001", "0001" with process 1 and user 7 can coexist with the same text
            ' keys under process 2. Adding a second row with process 1 and user 7 raises a
            ' ConstraintException. Because the constraint is added after all columns exist, each
            ' column it names is already in the table.
            Constraints.Add( _
                New UniqueConstraint("Uqc760_194", _
                New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, _
                True))

        End Sub


#End Region

#Region "System & Key Column Definitions"

        ''' <summary>
        ''' Each property in this region returns the DataColumn field assigned in InitClass, the
        ''' same object that sits in Columns. It does not return a copy or a new lookup, so reading
        ''' a property is cheap and compares equal to Columns("FLAG"). Before InitClass runs, the
        ''' fields are Nothing and so is every property here.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the first member of the five-column key, so its value is the
        ''' first argument to Rows.Find. Its four-character cap also applies to any value passed to
        ''' Find.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the second key member. Its cap is three characters, not four like
        ''' the key columns on either side of it.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the third key member. It is the last of the three text keys
        ''' before the two system numbers in the key order.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' The returned column has an 11-character cap and is not part of any key. Lookups by this
        ''' value have to scan or filter rows, because Rows.Find cannot use it.
        ''' </summary>
        Public ReadOnly Property ME27_CodFisColumn() As DataColumn
            Get
                Return dcME27_CodFis
            End Get
        End Property

        Public ReadOnly Property ME27_FisEstColumn() As DataColumn
            Get
                Return dcME27_FisEst
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the string year of the ME28 group, ordinal 6. Comparing years
        ''' through it compares text, so "2020" versus "999" orders by characters, not by number.
        ''' </summary>
        Public ReadOnly Property ME28_AnnoColumn() As DataColumn
            Get
                Return dcME28_Anno
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the first of the fifteen ME28 Long amounts. Its value may be
        ''' DBNull, so readers should test IsNull before converting it to Long.
        ''' </summary>
        Public ReadOnly Property ME28_ReddEstColumn() As DataColumn
            Get
                Return dcME28_ReddEst
            End Get
        End Property

        Public ReadOnly Property ME28_ImpEstColumn() As DataColumn
            Get
                Return dcME28_ImpEst
            End Get
        End Property

        Public ReadOnly Property ME28_ReddCompColumn() As DataColumn
            Get
                Return dcME28_ReddComp
            End Get
        End Property

        Public ReadOnly Property ME28_CrArt165Column() As DataColumn
            Get
                Return dcME28_CrArt165
            End Get
        End Property

        Public ReadOnly Property ME28_ImpLordaColumn() As DataColumn
            Get
                Return dcME28_ImpLorda
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpNazColumn() As DataColumn
            Get
                Return dcME28_EccImpNaz
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpEstColumn() As DataColumn
            Get
                Return dcME28_EccImpEst
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpNazPrecColumn() As DataColumn
            Get
                Return dcME28_EccImpNazPrec
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpNazNegColumn() As DataColumn
            Get
                Return dcME28_EccImpNazNeg
            End Get
        End Property

        Public ReadOnly Property ME28_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcME28_CrEccNazPrec
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpEstPrecColumn() As DataColumn
            Get
                Return dcME28_EccImpEstPrec
            End Get
        End Property

        Public ReadOnly Property ME28_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcME28_CrEccEstPrec
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpNazResColumn() As DataColumn
            Get
                Return dcME28_EccImpNazRes
            End Get
        End Property

        Public ReadOnly Property ME28_EccImpEstResColumn() As DataColumn
            Get
                Return dcME28_EccImpEstRes
            End Get
        End Property

        ''' <summary>
        ''' The returned column ends the ME28 group at ordinal 21. ME29_AnnoColumn, which comes
        ''' next, starts the parallel ME29 group.
        ''' </summary>
        Public ReadOnly Property ME28_DebitoColumn() As DataColumn
            Get
                Return dcME28_Debito
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the ME29 year, the same kind of four-character text as the ME28
        ''' year. Code that picks a group by matching a year string has to compare against all three
        ''' Anno columns.
        ''' </summary>
        Public ReadOnly Property ME29_AnnoColumn() As DataColumn
            Get
                Return dcME29_Anno
            End Get
        End Property

        Public ReadOnly Property ME29_ReddEstColumn() As DataColumn
            Get
                Return dcME29_ReddEst
            End Get
        End Property

        Public ReadOnly Property ME29_ImpEstColumn() As DataColumn
            Get
                Return dcME29_ImpEst
            End Get
        End Property

        Public ReadOnly Property ME29_ReddCompColumn() As DataColumn
            Get
                Return dcME29_ReddComp
            End Get
        End Property

        Public ReadOnly Property ME29_CrArt165Column() As DataColumn
            Get
                Return dcME29_CrArt165
            End Get
        End Property

        Public ReadOnly Property ME29_ImpLordaColumn() As DataColumn
            Get
                Return dcME29_ImpLorda
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpNazColumn() As DataColumn
            Get
                Return dcME29_EccImpNaz
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpEstColumn() As DataColumn
            Get
                Return dcME29_EccImpEst
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpNazPrecColumn() As DataColumn
            Get
                Return dcME29_EccImpNazPrec
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpNazNegColumn() As DataColumn
            Get
                Return dcME29_EccImpNazNeg
            End Get
        End Property

        Public ReadOnly Property ME29_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcME29_CrEccNazPrec
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpEstPrecColumn() As DataColumn
            Get
                Return dcME29_EccImpEstPrec
            End Get
        End Property

        Public ReadOnly Property ME29_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcME29_CrEccEstPrec
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpNazResColumn() As DataColumn
            Get
                Return dcME29_EccImpNazRes
            End Get
        End Property

        Public ReadOnly Property ME29_EccImpEstResColumn() As DataColumn
            Get
                Return dcME29_EccImpEstRes
            End Get
        End Property

        Public ReadOnly Property ME29_DebitoColumn() As DataColumn
            Get
                Return dcME29_Debito
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the ME30 year, the third and last Anno column. After the ME30
        ''' group the layout no longer follows the year-plus-fifteen-amounts pattern.
        ''' </summary>
        Public ReadOnly Property ME30_AnnoColumn() As DataColumn
            Get
                Return dcME30_Anno
            End Get
        End Property

        Public ReadOnly Property ME30_ReddEstColumn() As DataColumn
            Get
                Return dcME30_ReddEst
            End Get
        End Property

        Public ReadOnly Property ME30_ImpEstColumn() As DataColumn
            Get
                Return dcME30_ImpEst
            End Get
        End Property

        Public ReadOnly Property ME30_ReddCompColumn() As DataColumn
            Get
                Return dcME30_ReddComp
            End Get
        End Property

        Public ReadOnly Property ME30_CrArt165Column() As DataColumn
            Get
                Return dcME30_CrArt165
            End Get
        End Property

        Public ReadOnly Property ME30_ImpLordaColumn() As DataColumn
            Get
                Return dcME30_ImpLorda
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpNazColumn() As DataColumn
            Get
                Return dcME30_EccImpNaz
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpEstColumn() As DataColumn
            Get
                Return dcME30_EccImpEst
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpNazPrecColumn() As DataColumn
            Get
                Return dcME30_EccImpNazPrec
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpNazNegColumn() As DataColumn
            Get
                Return dcME30_EccImpNazNeg
            End Get
        End Property

        Public ReadOnly Property ME30_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcME30_CrEccNazPrec
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpEstPrecColumn() As DataColumn
            Get
                Return dcME30_EccImpEstPrec
            End Get
        End Property

        Public ReadOnly Property ME30_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcME30_CrEccEstPrec
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpNazResColumn() As DataColumn
            Get
                Return dcME30_EccImpNazRes
            End Get
        End Property

        Public ReadOnly Property ME30_EccImpEstResColumn() As DataColumn
            Get
                Return dcME30_EccImpEstRes
            End Get
        End Property

        Public ReadOnly Property ME30_DebitoColumn() As DataColumn
            Get
                Return dcME30_Debito
            End Get
        End Property

        ''' <summary>
        ''' The returned column opens the five-column ME31 block, which has no year of its own. Its
        ''' amounts cannot be tied to a year through any column in this block.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpNazColumn() As DataColumn
            Get
                Return dcME31_EccImpNaz
            End Get
        End Property

        Public ReadOnly Property ME31_EccImpEstColumn() As DataColumn
            Get
                Return dcME31_EccImpEst
            End Get
        End Property

        ''' <summary>
        ''' The returned column is ME31_Credito, the one name in the ME31 block that differs from
        ''' the yearly groups. Those groups end with Debito instead.
        ''' </summary>
        Public ReadOnly Property ME31_CreditoColumn() As DataColumn
            Get
                Return dcME31_Credito
            End Get
        End Property

        Public ReadOnly Property ME31_EccImpNazResColumn() As DataColumn
            Get
                Return dcME31_EccImpNazRes
            End Get
        End Property

        Public ReadOnly Property ME31_EccImpEstResColumn() As DataColumn
            Get
                Return dcME31_EccImpEstRes
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the first of the nine suffixed ME33 amounts. Its property names
        ''' follow the pattern "ME33_EccImpNazc" &amp; i &amp; "Column" for i from 1 to 9.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc1Column() As DataColumn
            Get
                Return dcME33_EccImpNazc1
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc2Column() As DataColumn
            Get
                Return dcME33_EccImpNazc2
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc3Column() As DataColumn
            Get
                Return dcME33_EccImpNazc3
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc4Column() As DataColumn
            Get
                Return dcME33_EccImpNazc4
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc5Column() As DataColumn
            Get
                Return dcME33_EccImpNazc5
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc6Column() As DataColumn
            Get
                Return dcME33_EccImpNazc6
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc7Column() As DataColumn
            Get
                Return dcME33_EccImpNazc7
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc8Column() As DataColumn
            Get
                Return dcME33_EccImpNazc8
            End Get
        End Property

        Public ReadOnly Property ME33_EccImpNazc9Column() As DataColumn
            Get
                Return dcME33_EccImpNazc9
            End Get
        End Property

        ''' <summary>
        ''' The returned column is the first of the suffixed ME34 amounts. The ME34 properties
        ''' follow the ME33 naming with EccImpEst in place of EccImpNaz.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc1Column() As DataColumn
            Get
                Return dcME34_EccImpEstc1
            End Get
        End Property

        Public ReadOnly Property ME34_EccImpEstc2Column() As DataColumn
            Get
                Return dcME34_EccImpEstc2
            End Get
        End Property

        Public ReadOnly Property ME34_EccImpEstc3Column() As DataColumn
            Get
                Return dcME34_EccImpEstc3
            End Get
        End Property

        ''' <summary>
        ''' The returned column is ME34_EccImpEstc4, which is the last property in this region.
        ''' Every column added after it in InitClass is reached here through Columns by name or
        ''' ordinal.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc4Column() As DataColumn
            Get
                Return dcME34_EccImpEstc4
            End Get
        End Property

#End Region

    End Class

End Class
