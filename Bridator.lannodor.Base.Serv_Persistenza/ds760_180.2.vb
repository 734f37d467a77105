Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_180
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_180DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates every column of the table and then the unique constraint, which can only name
        ''' columns that already exist. Columns.Add rejects a name that is already present, so
        ''' running this twice on the same table throws at FLAG.
        ''' </summary>
        Private Sub InitClass()
            ' Column ordinals follow the order of the Columns.Add calls. Inserting or moving a
            ' block here shifts the index of every later column for code that reads by position.
            ' Each column passes Nothing as bridator expression, so it stores plain values and computes
            ' nothing. MappingType.Element makes WriteXml write each value as a child element.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to string columns only. Assigning a longer value throws rather
            ' than truncating, so FLAG holds at most one character. The same rule holds for every
            ' MaxLength set below.
            dcFLAG.MaxLength = 1
            ' Columns.Add makes this table the owner of dcFLAG. A DataColumn can belong to only
            ' one DataTable at a time, so this column object cannot also be added to another table
            ' while it stays here. FLAG takes ordinal 0, the first position in every row's
            ' ItemArray.
            Me.Columns.Add(dcFLAG)

            ' ChiavePadre is the first of the five columns that Uqc760_180 checks, and it sits at
            ' ordinal 1. With MaxLength 4, "ABCD" is accepted and "ABCDE" throws when it is
            ' assigned. A key longer than four characters therefore fails before the uniqueness
            ' check ever sees it.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an extended property, and ADO.NET does not act on it.
            ' Uniqueness comes from Uqc760_180, which also spans the two session columns that
            ' carry no "PK" entry. Code that reads this marker sees three key columns while the
            ' constraint checks five.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The key is a string, so Rows.Find and the unique constraint compare text, not
            ' numbers. "0012" and "12" are two different keys, and the table never strips padding
            ' or leading zeros.
            Me.Columns.Add(dcChiavePadre)

            ' In the unique constraint, string keys are compared using the table's CaseSensitive
            ' setting, which defaults to False. Unless that setting is changed, keys differing
            ' only in letter case count as equal and collide.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows three characters, one fewer than ChiavePadre and ChiaveMov. A
            ' four-character value such as "ABCD" fits the neighbouring key columns but is refused
            ' here.
            dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a PropertyCollection, which is a Hashtable, so Add with a key
            ' the column already holds throws. The "PK" entry can be added once per column. After
            ' that it can only be changed through the indexer or removed and added again.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 2 and becomes the second value in the order Rows.Find
            ' expects.
            Me.Columns.Add(dcChiaveCustom)

            ' ChiaveMov, at ordinal 3, closes the block of string key columns. With limits of 4, 3
            ' and 4, the text part of a full key is at most 11 characters across the three
            ' columns.
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)

            ' Z1_CodFis sits at ordinal 4, the first data column after the key block. It is plain
            ' text, so letters and digits are stored as entered. Only the upper length is checked,
            ' so a 5-character value is accepted as readily as a 16-character one.
            dcZ1_CodFis = New System.Data.DataColumn("Z1_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Z1_CodFis accepts up to 16 characters, and a 17-character value is rejected when it
            ' is set on a row.
            dcZ1_CodFis.MaxLength = 16
            ' No pattern, checksum or minimum length is applied here. The string is stored as
            ' entered, including letter case and any spaces.
            Me.Columns.Add(dcZ1_CodFis)

            ' Short holds whole numbers from -32768 to 32767. A value outside that range cannot be
            ' stored.
            dcZ1_EveEcc = New System.Data.DataColumn("Z1_EveEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Z1_EveEcc sits at ordinal 5. Reading it returns a boxed Int16 or DBNull.Value.
            ' CShort or CInt on DBNull.Value throws InvalidCastException, so a caller should test
            ' IsNull first.
            Me.Columns.Add(dcZ1_EveEcc)

            ' A one-character Causale exists for Z2 to Z6 and Z9 to Z14. Z7, Z8 and the sections
            ' from Z15 on have none.
            dcZ2_Causale = New System.Data.DataColumn("Z2_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Z2_Causale sits at ordinal 6. In the run from Z2 to Z6 each section takes four
            ' columns, so the Causale of section n is at ordinal 4n-2. For n = 3 that gives 10,
            ' and for n = 6 it gives 22.
            dcZ2_Causale.MaxLength = 1
            ' An empty string "" fits MaxLength 1 and is stored as a value. DataRow.IsNull
            ' therefore returns False for it, while a Causale that was never set returns True.
            Me.Columns.Add(dcZ2_Causale)

            ' Decimal columns carry no scale or precision limit here. A value such as 12.345 is
            ' stored as given, and this table applies no rounding. A new row holds DBNull in every
            ' such column until it is set, so an unset amount reads as DBNull, not zero.
            dcZ2_Somme = New System.Data.DataColumn("Z2_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z2_Somme sits at ordinal 7. Decimal holds up to 28 or 29 significant digits with
            ' exact decimal fractions. Amounts of 0.10 and 0.20 read from two columns therefore
            ' add to exactly 0.30, with no binary floating-point drift.
            Me.Columns.Add(dcZ2_Somme)

            ' Z2_Ali is Decimal, so a fractional rate such as 20.5 is kept in full. This differs
            ' from the Short rate columns of Z15, Z21 and Z22.
            dcZ2_Ali = New System.Data.DataColumn("Z2_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ2_Ali)

            ' Z2_Riten sits at ordinal 9. Somme, Ali and Riten are independent stored values. A
            ' row with Somme 1000 and Ali 20 does not get Riten 200 unless some caller writes it.
            dcZ2_Riten = New System.Data.DataColumn("Z2_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ2_Riten)

            ' Z3 repeats Z2's order exactly: Causale, Somme, Ali, Riten at ordinals 10 to 13.
            ' Adding or removing a column in Z2 shifts all of these by the same amount.
            dcZ3_Causale = New System.Data.DataColumn("Z3_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ3_Causale.MaxLength = 1
            Me.Columns.Add(dcZ3_Causale)

            dcZ3_Somme = New System.Data.DataColumn("Z3_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ3_Somme)

            dcZ3_Ali = New System.Data.DataColumn("Z3_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ3_Ali)

            dcZ3_Riten = New System.Data.DataColumn("Z3_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ3_Riten)

            ' Z4 takes ordinals 14 to 17 and follows the same four-column order as Z2 and Z3.
            dcZ4_Causale = New System.Data.DataColumn("Z4_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ4_Causale.MaxLength = 1
            Me.Columns.Add(dcZ4_Causale)

            dcZ4_Somme = New System.Data.DataColumn("Z4_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ4_Somme)

            dcZ4_Ali = New System.Data.DataColumn("Z4_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ4_Ali)

            dcZ4_Riten = New System.Data.DataColumn("Z4_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ4_Riten)

            ' Z5 takes ordinals 18 to 21. Its Causale at 18 matches 4n-2 for n = 5.
            dcZ5_Causale = New System.Data.DataColumn("Z5_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ5_Causale.MaxLength = 1
            Me.Columns.Add(dcZ5_Causale)

            dcZ5_Somme = New System.Data.DataColumn("Z5_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ5_Somme)

            dcZ5_Ali = New System.Data.DataColumn("Z5_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ5_Ali)

            dcZ5_Riten = New System.Data.DataColumn("Z5_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ5_Riten)

            ' Z6 takes ordinals 22 to 25. It is the last section where the 4n-2 rule for Causale
            ' holds.
            dcZ6_Causale = New System.Data.DataColumn("Z6_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ6_Causale.MaxLength = 1
            Me.Columns.Add(dcZ6_Causale)

            dcZ6_Somme = New System.Data.DataColumn("Z6_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ6_Somme)

            dcZ6_Ali = New System.Data.DataColumn("Z6_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ6_Ali)

            dcZ6_Riten = New System.Data.DataColumn("Z6_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z6_Riten, at ordinal 25, ends the first regular run of four-column sections. After
            ' it, Z7 and Z8 bring in layouts with different member names.
            Me.Columns.Add(dcZ6_Riten)

            ' Z7 has no Causale and no Ali column, only sums and withholdings. Separate Aosta
            ' columns sit beside the ordinary pair.
            dcZ7_Somme = New System.Data.DataColumn("Z7_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z7_Somme sits at ordinal 26 and Z7_Riten at 27, so Z7 takes the slots where a
            ' regular section would put Causale and Somme.
            Me.Columns.Add(dcZ7_Somme)

            dcZ7_Riten = New System.Data.DataColumn("Z7_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ7_Riten)

            ' The Aosta sums are separate columns. Nothing in this table adds them into Z7_Somme
            ' or Z7_Riten.
            dcZ7_SommeAosta = New System.Data.DataColumn("Z7_SommeAosta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ7_SommeAosta)

            dcZ7_RitenAosta = New System.Data.DataColumn("Z7_RitenAosta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' A loop that builds "Z7_Ali" or "Z7_Causale" finds no column. Columns("Z7_Ali")
            ' returns Nothing, while row("Z7_Ali") throws ArgumentException because the name is
            ' unknown. Z7 ends at ordinal 29.
            Me.Columns.Add(dcZ7_RitenAosta)

            ' Z8 keeps a second set of bridator three amounts with an _Aosta suffix that includes an
            ' underscore. Z7 joins Aosta without one, so column names built by concatenation must
            ' follow each form.
            dcZ8_TotAcc = New System.Data.DataColumn("Z8_TotAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z8 takes ordinals 30 to 35. None of its columns is named Somme, Ali or Riten, so
            ' code working section by section has to treat Z8 as its own case.
            Me.Columns.Add(dcZ8_TotAcc)

            dcZ8_ImpCre = New System.Data.DataColumn("Z8_ImpCre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ8_ImpCre)

            dcZ8_Vers = New System.Data.DataColumn("Z8_Vers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ8_Vers)

            ' The three _Aosta columns sit at ordinals 33 to 35, directly after their ordinary
            ' counterparts at 30 to 32. Each pair is stored separately, and the table keeps no
            ' total across them.
            dcZ8_TotAcc_Aosta = New System.Data.DataColumn("Z8_TotAcc_Aosta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ8_TotAcc_Aosta)

            dcZ8_ImpCre_Aosta = New System.Data.DataColumn("Z8_ImpCre_Aosta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ8_ImpCre_Aosta)

            dcZ8_Vers_Aosta = New System.Data.DataColumn("Z8_Vers_Aosta", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ8_Vers_Aosta)

            ' Z7 and Z8 together hold ten columns where two regular sections would hold eight.
            ' From Z9 on, Causale moves to ordinal 4n instead of 4n-2: Z9_Causale is at 36 and
            ' Z14_Causale at 56.
            dcZ9_Causale = New System.Data.DataColumn("Z9_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ9_Causale.MaxLength = 1
            Me.Columns.Add(dcZ9_Causale)

            ' Z9_Somme sits at ordinal 37. Like every Decimal column here, it has no MaxLength,
            ' and the Decimal type itself sets its range.
            dcZ9_Somme = New System.Data.DataColumn("Z9_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ9_Somme)

            dcZ9_Ali = New System.Data.DataColumn("Z9_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ9_Ali)

            dcZ9_Riten = New System.Data.DataColumn("Z9_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ9_Riten)

            ' Z10 takes ordinals 40 to 43 and keeps the same Causale, Somme, Ali, Riten order.
            dcZ10_Causale = New System.Data.DataColumn("Z10_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ10_Causale.MaxLength = 1
            Me.Columns.Add(dcZ10_Causale)

            dcZ10_Somme = New System.Data.DataColumn("Z10_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ10_Somme)

            dcZ10_Ali = New System.Data.DataColumn("Z10_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ10_Ali)

            dcZ10_Riten = New System.Data.DataColumn("Z10_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ10_Riten)

            ' Z11 takes ordinals 44 to 47.
            dcZ11_Causale = New System.Data.DataColumn("Z11_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ11_Causale.MaxLength = 1
            Me.Columns.Add(dcZ11_Causale)

            dcZ11_Somme = New System.Data.DataColumn("Z11_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ11_Somme)

            dcZ11_Ali = New System.Data.DataColumn("Z11_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ11_Ali)

            dcZ11_Riten = New System.Data.DataColumn("Z11_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ11_Riten)

            ' Z12 takes ordinals 48 to 51.
            dcZ12_Causale = New System.Data.DataColumn("Z12_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ12_Causale.MaxLength = 1
            Me.Columns.Add(dcZ12_Causale)

            dcZ12_Somme = New System.Data.DataColumn("Z12_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ12_Somme)

            dcZ12_Ali = New System.Data.DataColumn("Z12_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ12_Ali)

            dcZ12_Riten = New System.Data.DataColumn("Z12_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ12_Riten)

            ' Z13 takes ordinals 52 to 55.
            dcZ13_Causale = New System.Data.DataColumn("Z13_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ13_Causale.MaxLength = 1
            Me.Columns.Add(dcZ13_Causale)

            dcZ13_Somme = New System.Data.DataColumn("Z13_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ13_Somme)

            dcZ13_Ali = New System.Data.DataColumn("Z13_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ13_Ali)

            dcZ13_Riten = New System.Data.DataColumn("Z13_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ13_Riten)

            ' Z14 takes ordinals 56 to 59 and is the last section with a Causale column.
            dcZ14_Causale = New System.Data.DataColumn("Z14_Causale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ14_Causale.MaxLength = 1
            Me.Columns.Add(dcZ14_Causale)

            dcZ14_Somme = New System.Data.DataColumn("Z14_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ14_Somme)

            dcZ14_Ali = New System.Data.DataColumn("Z14_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ14_Ali)

            dcZ14_Riten = New System.Data.DataColumn("Z14_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z14_Riten, at ordinal 59, is the last column of a four-column section. From here the
            ' sections shrink to three columns, and the ordinal rules above no longer apply.
            Me.Columns.Add(dcZ14_Riten)

            ' From Z15 on, each section has only Somme, a rate column and Riten.
            dcZ15_Somme = New System.Data.DataColumn("Z15_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' In the three-column run from Z15 to Z26, Somme of section n is at ordinal 3n+15.
            ' That puts Z15_Somme at 60, Z16_Somme at 63 and Z26_Somme at 93.
            Me.Columns.Add(dcZ15_Somme)

            ' Z15_Ali is Short while most _Ali columns are Decimal. It stores whole numbers only,
            ' and bridator values come back as Int16 rather than Decimal.
            dcZ15_Ali = New System.Data.DataColumn("Z15_Ali", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Z15_Ali sits at ordinal 61. Code that reads every _Ali column as Decimal needs a
            ' conversion here, for example CDec on the stored Int16.
            Me.Columns.Add(dcZ15_Ali)

            dcZ15_Riten = New System.Data.DataColumn("Z15_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z15_Riten sits at ordinal 62 and is Decimal like the other Riten columns.
            Me.Columns.Add(dcZ15_Riten)

            dcZ16_Somme = New System.Data.DataColumn("Z16_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z16 to Z20 share Z15's layout but use a Decimal rate column, at ordinals 63 to 77.
            Me.Columns.Add(dcZ16_Somme)

            dcZ16_Ali = New System.Data.DataColumn("Z16_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ16_Ali)

            dcZ16_Riten = New System.Data.DataColumn("Z16_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ16_Riten)

            dcZ17_Somme = New System.Data.DataColumn("Z17_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ17_Somme)

            dcZ17_Ali = New System.Data.DataColumn("Z17_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ17_Ali)

            dcZ17_Riten = New System.Data.DataColumn("Z17_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ17_Riten)

            dcZ18_Somme = New System.Data.DataColumn("Z18_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ18_Somme)

            dcZ18_Ali = New System.Data.DataColumn("Z18_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ18_Ali)

            dcZ18_Riten = New System.Data.DataColumn("Z18_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ18_Riten)

            dcZ19_Somme = New System.Data.DataColumn("Z19_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ19_Somme)

            dcZ19_Ali = New System.Data.DataColumn("Z19_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ19_Ali)

            dcZ19_Riten = New System.Data.DataColumn("Z19_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ19_Riten)

            dcZ20_Somme = New System.Data.DataColumn("Z20_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ20_Somme)

            dcZ20_Ali = New System.Data.DataColumn("Z20_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ20_Ali)

            dcZ20_Riten = New System.Data.DataColumn("Z20_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ20_Riten)

            dcZ21_Somme = New System.Data.DataColumn("Z21_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z21_Somme sits at ordinal 78, which still fits 3n+15. Renaming the rate column to
            ' Aliquota does not change its position.
            Me.Columns.Add(dcZ21_Somme)

            ' Z21 and Z22 name their rate column Aliquota instead of Ali and type it Short. Names
            ' built on the _Ali pattern do not find these two columns.
            dcZ21_Aliquota = New System.Data.DataColumn("Z21_Aliquota", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ21_Aliquota)

            dcZ21_Riten = New System.Data.DataColumn("Z21_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ21_Riten)

            dcZ22_Somme = New System.Data.DataColumn("Z22_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ22_Somme)

            dcZ22_Aliquota = New System.Data.DataColumn("Z22_Aliquota", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Z22_Aliquota sits at ordinal 82, between Z22_Somme at 81 and Z22_Riten at 83, and is
            ' Short like Z21_Aliquota.
            Me.Columns.Add(dcZ22_Aliquota)

            dcZ22_Riten = New System.Data.DataColumn("Z22_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ22_Riten)

            ' From Z23 to Z26 the rate column returns to the Decimal _Ali form, at ordinals 84 to
            ' 95.
            dcZ23_Somme = New System.Data.DataColumn("Z23_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ23_Somme)

            dcZ23_Ali = New System.Data.DataColumn("Z23_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ23_Ali)

            dcZ23_Riten = New System.Data.DataColumn("Z23_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ23_Riten)

            dcZ24_Somme = New System.Data.DataColumn("Z24_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ24_Somme)

            dcZ24_Ali = New System.Data.DataColumn("Z24_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ24_Ali)

            dcZ24_Riten = New System.Data.DataColumn("Z24_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ24_Riten)

            dcZ25_Somme = New System.Data.DataColumn("Z25_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ25_Somme)

            dcZ25_Ali = New System.Data.DataColumn("Z25_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ25_Ali)

            dcZ25_Riten = New System.Data.DataColumn("Z25_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ25_Riten)

            dcZ26_Somme = New System.Data.DataColumn("Z26_Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ26_Somme)

            dcZ26_Ali = New System.Data.DataColumn("Z26_Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ26_Ali)

            dcZ26_Riten = New System.Data.DataColumn("Z26_Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z26_Riten, at ordinal 95, ends the three-column run. No Z27 or Z28 columns are
            ' created, so a loop over section numbers has to skip them.
            Me.Columns.Add(dcZ26_Riten)

            ' Z29 through Z33 share one layout: Periodo (6), Ritenute, Restituzioni, CreImp,
            ' ImpVers, Interessi, Ravvedimento (1), Note (11), CodTrib (4) and DataVers (8). A
            ' change to one block should be repeated in all five.
            dcZ29_Periodo = New System.Data.DataColumn("Z29_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Periodo is text, not a date. The table checks only bridator length, and any sort or
            ' comparison on it treats the values as strings.
            dcZ29_Periodo.MaxLength = 6
            ' Z29 takes ordinals 96 to 105. For the ten-column blocks Z29 to Z39, Periodo of
            ' section n is at ordinal 10n-194: Z29 at 96, Z34 at 146 and Z39 at 196.
            Me.Columns.Add(dcZ29_Periodo)

            dcZ29_Ritenute = New System.Data.DataColumn("Z29_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' The column is named Ritenute, not Riten. A name built as "Z" & n & "_Riten" finds no
            ' column for any n from 29 upward.
            Me.Columns.Add(dcZ29_Ritenute)

            dcZ29_Restituzioni = New System.Data.DataColumn("Z29_Restituzioni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Restituzioni is kept beside Ritenute as a separate amount. The table nets neither
            ' against the other.
            Me.Columns.Add(dcZ29_Restituzioni)

            dcZ29_CreImp = New System.Data.DataColumn("Z29_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ29_CreImp)

            dcZ29_ImpVers = New System.Data.DataColumn("Z29_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' CreImp, ImpVers and Interessi are stored independently. No relation among them or
            ' with Ritenute is enforced, so any totals must be computed and checked by the caller.
            Me.Columns.Add(dcZ29_ImpVers)

            dcZ29_Interessi = New System.Data.DataColumn("Z29_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ29_Interessi)

            ' Ravvedimento is a one-character string, not a Boolean, so it can hold any single
            ' character.
            dcZ29_Ravvedimento = New System.Data.DataColumn("Z29_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ29_Ravvedimento.MaxLength = 1
            ' DBNull and "" are both possible here and are two different states. A test for a
            ' blank Ravvedimento has to cover both.
            Me.Columns.Add(dcZ29_Ravvedimento)

            dcZ29_Note = New System.Data.DataColumn("Z29_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ29_Note.MaxLength = 11
            ' Note allows 11 characters in this block, two more than in Z34 to Z39.
            Me.Columns.Add(dcZ29_Note)

            ' CodTrib is text of up to four characters, so leading zeros are kept as entered.
            dcZ29_CodTrib = New System.Data.DataColumn("Z29_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ29_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ29_CodTrib)

            ' DataVers is stored as text of up to 8 characters. No date parsing happens here, so
            ' any string that fits is accepted.
            dcZ29_DataVers = New System.Data.DataColumn("Z29_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ29_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ29_DataVers)

            dcZ30_Periodo = New System.Data.DataColumn("Z30_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ30_Periodo.MaxLength = 6
            ' Z30 repeats the Z29 block at ordinals 106 to 115.
            Me.Columns.Add(dcZ30_Periodo)

            dcZ30_Ritenute = New System.Data.DataColumn("Z30_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ30_Ritenute)

            dcZ30_Restituzioni = New System.Data.DataColumn("Z30_Restituzioni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ30_Restituzioni)

            dcZ30_CreImp = New System.Data.DataColumn("Z30_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ30_CreImp)

            dcZ30_ImpVers = New System.Data.DataColumn("Z30_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ30_ImpVers)

            dcZ30_Interessi = New System.Data.DataColumn("Z30_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ30_Interessi)

            dcZ30_Ravvedimento = New System.Data.DataColumn("Z30_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ30_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ30_Ravvedimento)

            dcZ30_Note = New System.Data.DataColumn("Z30_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ30_Note.MaxLength = 11
            Me.Columns.Add(dcZ30_Note)

            dcZ30_CodTrib = New System.Data.DataColumn("Z30_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ30_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ30_CodTrib)

            dcZ30_DataVers = New System.Data.DataColumn("Z30_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ30_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ30_DataVers)

            dcZ31_Periodo = New System.Data.DataColumn("Z31_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ31_Periodo.MaxLength = 6
            ' Z31 takes ordinals 116 to 125.
            Me.Columns.Add(dcZ31_Periodo)

            dcZ31_Ritenute = New System.Data.DataColumn("Z31_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ31_Ritenute)

            dcZ31_Restituzioni = New System.Data.DataColumn("Z31_Restituzioni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ31_Restituzioni)

            dcZ31_CreImp = New System.Data.DataColumn("Z31_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ31_CreImp)

            dcZ31_ImpVers = New System.Data.DataColumn("Z31_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ31_ImpVers)

            dcZ31_Interessi = New System.Data.DataColumn("Z31_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ31_Interessi)

            dcZ31_Ravvedimento = New System.Data.DataColumn("Z31_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ31_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ31_Ravvedimento)

            dcZ31_Note = New System.Data.DataColumn("Z31_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ31_Note.MaxLength = 11
            Me.Columns.Add(dcZ31_Note)

            dcZ31_CodTrib = New System.Data.DataColumn("Z31_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ31_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ31_CodTrib)

            dcZ31_DataVers = New System.Data.DataColumn("Z31_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ31_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ31_DataVers)

            dcZ32_Periodo = New System.Data.DataColumn("Z32_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ32_Periodo.MaxLength = 6
            ' Z32 takes ordinals 126 to 135.
            Me.Columns.Add(dcZ32_Periodo)

            dcZ32_Ritenute = New System.Data.DataColumn("Z32_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ32_Ritenute)

            dcZ32_Restituzioni = New System.Data.DataColumn("Z32_Restituzioni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ32_Restituzioni)

            dcZ32_CreImp = New System.Data.DataColumn("Z32_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ32_CreImp)

            dcZ32_ImpVers = New System.Data.DataColumn("Z32_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ32_ImpVers)

            dcZ32_Interessi = New System.Data.DataColumn("Z32_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ32_Interessi)

            dcZ32_Ravvedimento = New System.Data.DataColumn("Z32_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ32_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ32_Ravvedimento)

            dcZ32_Note = New System.Data.DataColumn("Z32_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ32_Note.MaxLength = 11
            Me.Columns.Add(dcZ32_Note)

            dcZ32_CodTrib = New System.Data.DataColumn("Z32_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ32_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ32_CodTrib)

            dcZ32_DataVers = New System.Data.DataColumn("Z32_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ32_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ32_DataVers)

            dcZ33_Periodo = New System.Data.DataColumn("Z33_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ33_Periodo.MaxLength = 6
            ' Z33 takes ordinals 136 to 145 and is the last block with Ritenute and Restituzioni.
            Me.Columns.Add(dcZ33_Periodo)

            dcZ33_Ritenute = New System.Data.DataColumn("Z33_Ritenute", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ33_Ritenute)

            dcZ33_Restituzioni = New System.Data.DataColumn("Z33_Restituzioni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ33_Restituzioni)

            dcZ33_CreImp = New System.Data.DataColumn("Z33_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ33_CreImp)

            dcZ33_ImpVers = New System.Data.DataColumn("Z33_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ33_ImpVers)

            dcZ33_Interessi = New System.Data.DataColumn("Z33_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ33_Interessi)

            dcZ33_Ravvedimento = New System.Data.DataColumn("Z33_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ33_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ33_Ravvedimento)

            dcZ33_Note = New System.Data.DataColumn("Z33_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ33_Note.MaxLength = 11
            Me.Columns.Add(dcZ33_Note)

            dcZ33_CodTrib = New System.Data.DataColumn("Z33_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ33_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ33_CodTrib)

            dcZ33_DataVers = New System.Data.DataColumn("Z33_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ33_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ33_DataVers)

            ' Z34 through Z39 replace Ritenute and Restituzioni with Plusval and ImpSost. Apart
            ' from the shorter Note, they repeat the Z29 layout.
            dcZ34_Periodo = New System.Data.DataColumn("Z34_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ34_Periodo.MaxLength = 6
            ' Z34 starts the second family of ten-column blocks at ordinal 146. Like Z29, it
            ' begins with a six-character Periodo.
            Me.Columns.Add(dcZ34_Periodo)

            dcZ34_Plusval = New System.Data.DataColumn("Z34_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Plusval and ImpSost sit at the second and third offsets of the block, the same
            ' places Ritenute and Restituzioni hold in Z29 to Z33. Code that steps through blocks
            ' by ten ordinals lands on them, but they must not be read as withholdings.
            Me.Columns.Add(dcZ34_Plusval)

            dcZ34_ImpSost = New System.Data.DataColumn("Z34_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ34_ImpSost)

            dcZ34_CreImp = New System.Data.DataColumn("Z34_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ34_CreImp)

            dcZ34_ImpVers = New System.Data.DataColumn("Z34_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ34_ImpVers)

            dcZ34_Interessi = New System.Data.DataColumn("Z34_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ34_Interessi)

            dcZ34_Ravvedimento = New System.Data.DataColumn("Z34_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ34_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ34_Ravvedimento)

            ' Note is capped at 9 characters in Z34 to Z39 but at 11 in Z29 to Z33. A 10- or
            ' 11-character note that fits a Z29 row is rejected here.
            dcZ34_Note = New System.Data.DataColumn("Z34_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ34_Note.MaxLength = 9
            Me.Columns.Add(dcZ34_Note)

            dcZ34_CodTrib = New System.Data.DataColumn("Z34_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ34_CodTrib.MaxLength = 4
            ' CodTrib keeps the four-character text form used in every block from Z29 to Z39.
            Me.Columns.Add(dcZ34_CodTrib)

            dcZ34_DataVers = New System.Data.DataColumn("Z34_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ34_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ34_DataVers)

            dcZ35_Periodo = New System.Data.DataColumn("Z35_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ35_Periodo.MaxLength = 6
            ' Z35 takes ordinals 156 to 165.
            Me.Columns.Add(dcZ35_Periodo)

            dcZ35_Plusval = New System.Data.DataColumn("Z35_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ35_Plusval)

            dcZ35_ImpSost = New System.Data.DataColumn("Z35_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ35_ImpSost)

            dcZ35_CreImp = New System.Data.DataColumn("Z35_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ35_CreImp)

            dcZ35_ImpVers = New System.Data.DataColumn("Z35_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ35_ImpVers)

            dcZ35_Interessi = New System.Data.DataColumn("Z35_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ35_Interessi)

            dcZ35_Ravvedimento = New System.Data.DataColumn("Z35_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ35_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ35_Ravvedimento)

            dcZ35_Note = New System.Data.DataColumn("Z35_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ35_Note.MaxLength = 9
            Me.Columns.Add(dcZ35_Note)

            dcZ35_CodTrib = New System.Data.DataColumn("Z35_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ35_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ35_CodTrib)

            dcZ35_DataVers = New System.Data.DataColumn("Z35_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ35_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ35_DataVers)

            dcZ36_Periodo = New System.Data.DataColumn("Z36_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ36_Periodo.MaxLength = 6
            ' Z36 takes ordinals 166 to 175.
            Me.Columns.Add(dcZ36_Periodo)

            dcZ36_Plusval = New System.Data.DataColumn("Z36_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ36_Plusval)

            dcZ36_ImpSost = New System.Data.DataColumn("Z36_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ36_ImpSost)

            dcZ36_CreImp = New System.Data.DataColumn("Z36_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ36_CreImp)

            dcZ36_ImpVers = New System.Data.DataColumn("Z36_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ36_ImpVers)

            dcZ36_Interessi = New System.Data.DataColumn("Z36_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ36_Interessi)

            dcZ36_Ravvedimento = New System.Data.DataColumn("Z36_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ36_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ36_Ravvedimento)

            dcZ36_Note = New System.Data.DataColumn("Z36_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ36_Note.MaxLength = 9
            Me.Columns.Add(dcZ36_Note)

            dcZ36_CodTrib = New System.Data.DataColumn("Z36_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ36_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ36_CodTrib)

            dcZ36_DataVers = New System.Data.DataColumn("Z36_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ36_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ36_DataVers)

            dcZ37_Periodo = New System.Data.DataColumn("Z37_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ37_Periodo.MaxLength = 6
            ' Z37 takes ordinals 176 to 185.
            Me.Columns.Add(dcZ37_Periodo)

            dcZ37_Plusval = New System.Data.DataColumn("Z37_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ37_Plusval)

            dcZ37_ImpSost = New System.Data.DataColumn("Z37_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ37_ImpSost)

            dcZ37_CreImp = New System.Data.DataColumn("Z37_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ37_CreImp)

            dcZ37_ImpVers = New System.Data.DataColumn("Z37_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ37_ImpVers)

            dcZ37_Interessi = New System.Data.DataColumn("Z37_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ37_Interessi)

            dcZ37_Ravvedimento = New System.Data.DataColumn("Z37_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ37_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ37_Ravvedimento)

            dcZ37_Note = New System.Data.DataColumn("Z37_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ37_Note.MaxLength = 9
            Me.Columns.Add(dcZ37_Note)

            dcZ37_CodTrib = New System.Data.DataColumn("Z37_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ37_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ37_CodTrib)

            dcZ37_DataVers = New System.Data.DataColumn("Z37_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ37_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ37_DataVers)

            dcZ38_Periodo = New System.Data.DataColumn("Z38_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ38_Periodo.MaxLength = 6
            ' Z38 takes ordinals 186 to 195.
            Me.Columns.Add(dcZ38_Periodo)

            dcZ38_Plusval = New System.Data.DataColumn("Z38_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ38_Plusval)

            dcZ38_ImpSost = New System.Data.DataColumn("Z38_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ38_ImpSost)

            dcZ38_CreImp = New System.Data.DataColumn("Z38_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ38_CreImp)

            dcZ38_ImpVers = New System.Data.DataColumn("Z38_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ38_ImpVers)

            dcZ38_Interessi = New System.Data.DataColumn("Z38_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ38_Interessi)

            dcZ38_Ravvedimento = New System.Data.DataColumn("Z38_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ38_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ38_Ravvedimento)

            dcZ38_Note = New System.Data.DataColumn("Z38_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ38_Note.MaxLength = 9
            Me.Columns.Add(dcZ38_Note)

            dcZ38_CodTrib = New System.Data.DataColumn("Z38_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ38_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ38_CodTrib)

            dcZ38_DataVers = New System.Data.DataColumn("Z38_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ38_DataVers.MaxLength = 8
            Me.Columns.Add(dcZ38_DataVers)

            dcZ39_Periodo = New System.Data.DataColumn("Z39_Periodo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ39_Periodo.MaxLength = 6
            ' Z39 takes ordinals 196 to 205 and is the last ten-column block.
            Me.Columns.Add(dcZ39_Periodo)

            dcZ39_Plusval = New System.Data.DataColumn("Z39_Plusval", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ39_Plusval)

            dcZ39_ImpSost = New System.Data.DataColumn("Z39_ImpSost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ39_ImpSost)

            dcZ39_CreImp = New System.Data.DataColumn("Z39_CreImp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ39_CreImp)

            dcZ39_ImpVers = New System.Data.DataColumn("Z39_ImpVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ39_ImpVers)

            dcZ39_Interessi = New System.Data.DataColumn("Z39_Interessi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ39_Interessi)

            dcZ39_Ravvedimento = New System.Data.DataColumn("Z39_Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ39_Ravvedimento.MaxLength = 1
            Me.Columns.Add(dcZ39_Ravvedimento)

            dcZ39_Note = New System.Data.DataColumn("Z39_Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ39_Note.MaxLength = 9
            Me.Columns.Add(dcZ39_Note)

            dcZ39_CodTrib = New System.Data.DataColumn("Z39_CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ39_CodTrib.MaxLength = 4
            Me.Columns.Add(dcZ39_CodTrib)

            dcZ39_DataVers = New System.Data.DataColumn("Z39_DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcZ39_DataVers.MaxLength = 8
            ' Z39_DataVers, at ordinal 205, closes the block columns. No Z40 or Z41 columns
            ' follow.
            Me.Columns.Add(dcZ39_DataVers)

            ' Z42 and Z43c1 to Z43c8 stand alone as Decimal values, with no period, code or date
            ' beside them.
            dcZ42 = New System.Data.DataColumn("Z42", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z42 sits at ordinal 206.
            Me.Columns.Add(dcZ42)

            dcZ43c1 = New System.Data.DataColumn("Z43c1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z43c1 sits at ordinal 207, so Z43c followed by k is at ordinal 206+k, up to Z43c8 at
            ' 214.
            Me.Columns.Add(dcZ43c1)

            dcZ43c2 = New System.Data.DataColumn("Z43c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c2)

            dcZ43c3 = New System.Data.DataColumn("Z43c3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c3)

            dcZ43c4 = New System.Data.DataColumn("Z43c4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c4)

            dcZ43c5 = New System.Data.DataColumn("Z43c5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c5)

            dcZ43c6 = New System.Data.DataColumn("Z43c6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c6)

            dcZ43c7 = New System.Data.DataColumn("Z43c7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcZ43c7)

            dcZ43c8 = New System.Data.DataColumn("Z43c8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Z43c8, at ordinal 214, is the last data column. Only the three Sys_ columns come
            ' after it.
            Me.Columns.Add(dcZ43c8)

            ' Sys_Identity is an Integer, so the counter can run up to 2147483647.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False is the only explicit null rule in this method. AutoIncrement fills
            ' the value on every new row, so callers need not set it.
            dcSys_Identity.AllowDBNull = False
            ' The counter belongs to this table instance and restarts from the seed in a new
            ' instance. Seed 1 and step 1 give 1, 2 and 3 to the first three rows added.
            ' Sys_Identity is not in Uqc760_180, so record uniqueness rests on the five key
            ' columns, not on this number.
            dcSys_Identity.AutoIncrement = True
            ' The value is assigned when NewRow creates the row, not when the row is added. A row
            ' made with NewRow and then dropped still uses up a number, so the numbers of added
            ' rows can have gaps.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity sits at ordinal 215. Because of AllowDBNull False, assigning DBNull to
            ' it on a row throws.
            Me.Columns.Add(dcSys_Identity)

            ' Sys_ProcessId and Sys_UserNumber are part of the unique constraint Uqc760_180
            ' together with ChiavePadre, ChiaveCustom and ChiaveMov. The same three key values can
            ' therefore appear once for each process and user pair. Two rows with equal keys for
            ' process 10 and process 11, same user, are both accepted. A second row repeating all
            ' five values is rejected.
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_ProcessId, at ordinal 216, has no AutoIncrement, so each row needs a value from
            ' its caller. Once Uqc760_180 becomes the primary key, ADO.NET also makes this column
            ' and the other key columns non-nullable, and a row missing any of the five key values
            ' is refused when it is added.
            Me.Columns.Add(dcSys_ProcessId)

            ' Uqc760_180 is added with bridator primary-key flag set, so it becomes the table's primary
            ' key. Rows.Find then takes five values in this order: ChiavePadre, ChiaveCustom,
            ' ChiaveMov, Sys_ProcessId, Sys_UserNumber. A table accepts only one primary-key
            ' constraint, so adding another later throws.
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_UserNumber, like Sys_ProcessId, is an Integer key column of Uqc760_180. Changing
            ' bridator type or name also changes the constraint built from it.
            Me.Columns.Add(dcSys_UserNumber)

            'Vincolo di unicità
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_180", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

    End Class

End Class
