' Builds the column layout of one typed table inside the ds760_178 dataset class. InitClass
' creates each column with a name, a CLR type and, for text columns, a maximum length, and keeps a
' reference to it in the matching dc field. It then adds the column to Columns in a fixed order,
' and that order sets every ordinal. The method finishes with one unique constraint, flagged as
' the primary key, over the three key strings plus Sys_ProcessId and Sys_UserNumber. An
' auto-increment Sys_Identity column sits in the middle of the list and many more columns follow
' it, so ordinals do not group by prefix.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

  Partial Public Class _760_178DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

#Region " Inizializzazione oggetto "

      ''' <summary>
      ''' Adds every column of the table, then the key constraint, in one pass. Each column goes
      ''' through the same three steps: construct, optionally limit length, then Columns.Add. The
      ''' resulting dc field lets other members reach the column without a lookup by name.
      ''' Columns.Add rejects a second column with an existing name by throwing
      ''' DuplicateNameException, so a second call on the same table instance would fail at FLAG
      ''' before changing anything else. The method must therefore run once per table. Nothing here
      ''' checks values against each other. Sums, totals and residues are plain stored columns and
      ''' are never computed by the table.
      ''' </summary>
      Private Sub InitClass()
          ' FLAG is the first column added, so its ordinal is 0. The third constructor argument is
          ' the column expression, and Nothing makes this an ordinary stored column rather than a
          ' computed one; every column in this method is built that way. MappingType.Element means
          ' the value is written as a child element when the dataset is serialized to XML.
          dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
          ' MaxLength is enforced on assignment. Storing "AB" here raises an ArgumentException
          ' because it is two characters against a limit of 1. DBNull is still accepted, because
          ' AllowDBNull keeps its default of True on every column this method does not change.
          dcFLAG.MaxLength = 1
          Columns.Add(dcFLAG)
          ' ChiavePadre gets ordinal 1. The "PK" entry in ExtendedProperties is only a metadata
          ' tag that other code can read. It does not create a key or stop duplicates on its own;
          ' the constraint added at the end of the method does that.
          dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
          dcChiavePadre.MaxLength = 4
          ' ExtendedProperties behaves like a hashtable, so adding "PK" a second time to the same
          ' column would throw ArgumentException. This is another reason the method must not run
          ' twice on one table.
          dcChiavePadre.ExtendedProperties.Add("PK", True)
          Columns.Add(dcChiavePadre)
          ' ChiaveCustom is the second tagged key column, at ordinal 2. Its limit of 3 rejects a
          ' four-character value such as "ABCD" when the value is set, not when the row is saved.
          dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
          dcChiaveCustom.MaxLength = 3
          dcChiaveCustom.ExtendedProperties.Add("PK", True)
          Columns.Add(dcChiaveCustom)
          ' ChiaveMov completes the three tagged key columns, at ordinal 3. The three key strings
          ' together hold at most 4 + 3 + 4 = 11 characters. Only the two integer Sys_ columns in
          ' the final constraint separate rows that share all three.
          dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
          dcChiaveMov.MaxLength = 4
          dcChiaveMov.ExtendedProperties.Add("PK", True)
          Columns.Add(dcChiaveMov)
          ' S1_Quadro is text of at most five characters, at ordinal 4. It is the only S1 column
          ' here until S1Art119, which is added as the very last column.
          dcS1_Quadro = New DataColumn("S1_Quadro", GetType(String), Nothing, MappingType.Element)
          dcS1_Quadro.MaxLength = 5
          Columns.Add(dcS1_Quadro)
          ' Amount columns are Long, so they hold whole numbers only and a fractional value
          ' assigned to them does not keep bridator fraction. S401IntAiuto is the only Decimal column
          ' in the table.
          dcS2PerdNoLim = New DataColumn("S2PerdNoLim", GetType(Long), Nothing, MappingType.Element)
          ' S2PerdNoLim is the first Long column and lands at ordinal 5, after the five columns
          ' above. Long is a signed 64-bit integer, so whole values up to about 9.2 quintillion
          ' either way fit without overflow.
          Columns.Add(dcS2PerdNoLim)
          ' S10PresPer and S10Lim, then S11PresPer and S11Piena, are two pairs of independent Long
          ' columns. No expression ties the members of a pair together, so code that changes one
          ' must update any related value itself.
          dcS10PresPer = New DataColumn("S10PresPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS10PresPer)
          dcS10Lim = New DataColumn("S10Lim", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS10Lim)
          dcS11PresPer = New DataColumn("S11PresPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS11PresPer)
          dcS11Piena = New DataColumn("S11Piena", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS11Piena)
          ' S12BarA, S12BarB, S12BarC and S12Doc are four one-character text columns in a row. Any
          ' single character is accepted, because the table enforces only the length and not a set
          ' of allowed values.
          dcS12BarA = New DataColumn("S12BarA", GetType(String), Nothing, MappingType.Element)
          dcS12BarA.MaxLength = 1
          Columns.Add(dcS12BarA)
          dcS12BarB = New DataColumn("S12BarB", GetType(String), Nothing, MappingType.Element)
          dcS12BarB.MaxLength = 1
          Columns.Add(dcS12BarB)
          dcS12BarC = New DataColumn("S12BarC", GetType(String), Nothing, MappingType.Element)
          dcS12BarC.MaxLength = 1
          Columns.Add(dcS12BarC)
          dcS12Doc = New DataColumn("S12Doc", GetType(String), Nothing, MappingType.Element)
          dcS12Doc.MaxLength = 1
          Columns.Add(dcS12Doc)
          ' S12CompPos and S12CompNeg are separate Long columns. Both accept any sign, because
          ' nothing here limits a Long column to positive or negative values.
          dcS12CompPos = New DataColumn("S12CompPos", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS12CompPos)
          dcS12CompNeg = New DataColumn("S12CompNeg", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS12CompNeg)
          ' S13_CodFis allows 16 characters. Some other CodFis columns in this table, such as
          ' S60_CodFis and S70_CodFis, allow only 11. A value valid in one column can therefore be
          ' rejected in another, and copying between them needs a length check first.
          dcS13_CodFis = New DataColumn("S13_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS13_CodFis.MaxLength = 16
          Columns.Add(dcS13_CodFis)
          dcS13_Ritenute = New DataColumn("S13_Ritenute", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS13_Ritenute)
          ' The S14 group alternates Short count columns (c1Num, c3Num) with Long amount columns
          ' (c2Imp, c4Imp). Short holds -32768 to 32767, so storing 40000 in S14_c1Num cannot be
          ' converted and raises an exception, while the same number fits in S14_c2Imp.
          dcS14_c1Num = New DataColumn("S14_c1Num", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS14_c1Num)
          dcS14_c2Imp = New DataColumn("S14_c2Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS14_c2Imp)
          dcS14_c3Num = New DataColumn("S14_c3Num", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS14_c3Num)
          dcS14_c4Imp = New DataColumn("S14_c4Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS14_c4Imp)
          ' S15 repeats the S14 layout exactly: Short, Long, Short, Long. Any type change made to
          ' one group has to be made to the other for code that treats them alike.
          dcS15_c1Num = New DataColumn("S15_c1Num", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS15_c1Num)
          dcS15_c2Imp = New DataColumn("S15_c2Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS15_c2Imp)
          dcS15_c3Num = New DataColumn("S15_c3Num", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS15_c3Num)
          dcS15_c4Imp = New DataColumn("S15_c4Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS15_c4Imp)
          ' S16Reddcompl, S16ImpRid and S16AccRid are three plain Long columns with no relation
          ' enforced among them.
          dcS16Reddcompl = New DataColumn("S16Reddcompl", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS16Reddcompl)
          dcS16ImpRid = New DataColumn("S16ImpRid", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS16ImpRid)
          dcS16AccRid = New DataColumn("S16AccRid", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS16AccRid)
          ' S17c1 is stored next to S17, and S18c1 next to S18, as separate columns. Because the
          ' expression argument is Nothing, S17 is never derived from S17c1 by the table. If S17c1
          ' is 100 and S17 is 0, the row still saves unchanged.
          dcS17c1 = New DataColumn("S17c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS17c1)
          dcS17 = New DataColumn("S17", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS17)
          dcS18c1 = New DataColumn("S18c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS18c1)
          dcS18 = New DataColumn("S18", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS18)
          ' S19 and S20 are single Long columns, one value per row each.
          dcS19 = New DataColumn("S19", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS19)
          dcS20 = New DataColumn("S20", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS20)
          ' S21 is a six-column group: text of 2, 1, 4, 4 and 2 characters (c1 to c5) followed by
          ' a Long in c6. S22 and S23 below use the identical lengths and types, so the three
          ' groups can be handled by one routine only while they stay in step.
          dcS21c1 = New DataColumn("S21c1", GetType(String), Nothing, MappingType.Element)
          dcS21c1.MaxLength = 2
          Columns.Add(dcS21c1)
          ' S21c2 is a single character, between the two-character c1 and the four-character c3.
          dcS21c2 = New DataColumn("S21c2", GetType(String), Nothing, MappingType.Element)
          dcS21c2.MaxLength = 1
          Columns.Add(dcS21c2)
          dcS21c3 = New DataColumn("S21c3", GetType(String), Nothing, MappingType.Element)
          dcS21c3.MaxLength = 4
          Columns.Add(dcS21c3)
          dcS21c4 = New DataColumn("S21c4", GetType(String), Nothing, MappingType.Element)
          dcS21c4.MaxLength = 4
          Columns.Add(dcS21c4)
          dcS21c5 = New DataColumn("S21c5", GetType(String), Nothing, MappingType.Element)
          dcS21c5.MaxLength = 2
          Columns.Add(dcS21c5)
          ' S21c6 is the only numeric column of the S21 group, and it closes the group.
          dcS21c6 = New DataColumn("S21c6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS21c6)
          ' S22 repeats the S21 shape column for column: 2, 1, 4, 4, 2 characters, then a Long.
          dcS22c1 = New DataColumn("S22c1", GetType(String), Nothing, MappingType.Element)
          dcS22c1.MaxLength = 2
          Columns.Add(dcS22c1)
          dcS22c2 = New DataColumn("S22c2", GetType(String), Nothing, MappingType.Element)
          dcS22c2.MaxLength = 1
          Columns.Add(dcS22c2)
          dcS22c3 = New DataColumn("S22c3", GetType(String), Nothing, MappingType.Element)
          dcS22c3.MaxLength = 4
          Columns.Add(dcS22c3)
          dcS22c4 = New DataColumn("S22c4", GetType(String), Nothing, MappingType.Element)
          dcS22c4.MaxLength = 4
          Columns.Add(dcS22c4)
          dcS22c5 = New DataColumn("S22c5", GetType(String), Nothing, MappingType.Element)
          dcS22c5.MaxLength = 2
          Columns.Add(dcS22c5)
          dcS22c6 = New DataColumn("S22c6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS22c6)
          ' S23 is the third copy of the same six-column shape, starting right after S22c6.
          dcS23c1 = New DataColumn("S23c1", GetType(String), Nothing, MappingType.Element)
          dcS23c1.MaxLength = 2
          Columns.Add(dcS23c1)
          dcS23c2 = New DataColumn("S23c2", GetType(String), Nothing, MappingType.Element)
          dcS23c2.MaxLength = 1
          Columns.Add(dcS23c2)
          dcS23c3 = New DataColumn("S23c3", GetType(String), Nothing, MappingType.Element)
          dcS23c3.MaxLength = 4
          Columns.Add(dcS23c3)
          dcS23c4 = New DataColumn("S23c4", GetType(String), Nothing, MappingType.Element)
          dcS23c4.MaxLength = 4
          Columns.Add(dcS23c4)
          dcS23c5 = New DataColumn("S23c5", GetType(String), Nothing, MappingType.Element)
          dcS23c5.MaxLength = 2
          Columns.Add(dcS23c5)
          dcS23c6 = New DataColumn("S23c6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS23c6)
          ' S24 through S38 are fifteen consecutive single Long columns, each added the same way
          ' with no length limit and no relation to its neighbours.
          dcS24 = New DataColumn("S24", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS24)
          dcS25 = New DataColumn("S25", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS25)
          dcS26 = New DataColumn("S26", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS26)
          dcS27 = New DataColumn("S27", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS27)
          dcS28 = New DataColumn("S28", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS28)
          dcS29 = New DataColumn("S29", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS29)
          dcS30 = New DataColumn("S30", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS30)
          dcS31 = New DataColumn("S31", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS31)
          dcS32 = New DataColumn("S32", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS32)
          dcS33 = New DataColumn("S33", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS33)
          dcS34 = New DataColumn("S34", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS34)
          dcS35 = New DataColumn("S35", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS35)
          dcS36 = New DataColumn("S36", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS36)
          dcS37 = New DataColumn("S37", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS37)
          dcS38 = New DataColumn("S38", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS38)
          ' S40 through S47 are eight more single Long columns. Their ordinals follow directly
          ' after S38.
          dcS40 = New DataColumn("S40", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS40)
          dcS41 = New DataColumn("S41", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS41)
          dcS42 = New DataColumn("S42", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS42)
          dcS43 = New DataColumn("S43", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS43)
          dcS44 = New DataColumn("S44", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS44)
          dcS45 = New DataColumn("S45", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS45)
          dcS46 = New DataColumn("S46", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS46)
          dcS47 = New DataColumn("S47", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS47)
          ' The S48 block mixes types. S48_Impegno is one character of text, and the columns after
          ' it are Short codes with Filler01 and Filler02 interleaved. The fillers still take
          ' ordinals, so removing one would shift the position of every later column.
          dcS48_Impegno = New DataColumn("S48_Impegno", GetType(String), Nothing, MappingType.Element)
          dcS48_Impegno.MaxLength = 1
          Columns.Add(dcS48_Impegno)
          ' S48_CausaEscl and S48_CausaDisap are Short, so each holds a small code and rejects
          ' values beyond 32767.
          dcS48_CausaEscl = New DataColumn("S48_CausaEscl", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_CausaEscl)
          dcS48_CausaDisap = New DataColumn("S48_CausaDisap", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_CausaDisap)
          ' Filler01 is a Short column placed between S48_CausaDisap and S48_ImpRedd. It has no
          ' other setting and behaves like any other nullable Short column.
          dcFiller01 = New DataColumn("Filler01", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcFiller01)
          dcS48_ImpRedd = New DataColumn("S48_ImpRedd", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_ImpRedd)
          ' Filler02 likewise sits between S48_ImpRedd and S48_Irap, so the S48 Short codes do not
          ' occupy consecutive ordinals.
          dcFiller02 = New DataColumn("Filler02", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcFiller02)
          ' S48_Irap, S48_IVA and S48_CasiPar finish the S48 block as Short columns.
          dcS48_Irap = New DataColumn("S48_Irap", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_Irap)
          dcS48_IVA = New DataColumn("S48_IVA", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_IVA)
          dcS48_CasiPar = New DataColumn("S48_CasiPar", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS48_CasiPar)
          ' S49 through S54 each contribute a c1 and a c4 Long column, twelve columns in all,
          ' paired by prefix and added in prefix order.
          dcS49c1 = New DataColumn("S49c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS49c1)
          dcS49c4 = New DataColumn("S49c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS49c4)
          dcS50c1 = New DataColumn("S50c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS50c1)
          dcS50c4 = New DataColumn("S50c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS50c4)
          dcS51c1 = New DataColumn("S51c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS51c1)
          dcS51c4 = New DataColumn("S51c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS51c4)
          dcS52c1 = New DataColumn("S52c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS52c1)
          dcS52c4 = New DataColumn("S52c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS52c4)
          dcS53c1 = New DataColumn("S53c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS53c1)
          dcS53c4 = New DataColumn("S53c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS53c4)
          dcS54c1 = New DataColumn("S54c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS54c1)
          dcS54c4 = New DataColumn("S54c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS54c4)
          ' S55 has c2, c3 and c5 Long columns, a different set of suffixes from the c1/c4 pairs
          ' just above.
          dcS55c2 = New DataColumn("S55c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS55c2)
          dcS55c3 = New DataColumn("S55c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS55c3)
          dcS55c5 = New DataColumn("S55c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS55c5)
          ' S56Agev, S56VarAum and S56 are three independent Long columns, followed by S57. S56 is
          ' not computed from the other two.
          dcS56Agev = New DataColumn("S56Agev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS56Agev)
          dcS56VarAum = New DataColumn("S56VarAum", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS56VarAum)
          dcS56 = New DataColumn("S56", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS56)
          dcS57 = New DataColumn("S57", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS57)
          ' S58 opens a ten-column block. It holds a Short S58_Trasp, a 16-character
          ' S58_CodFisCont, a 50-character S58_Denom1, a one-character S58_SoggNoRes, one R1 Long
          ' and five R2 Longs. S59 below repeats it with the same types and lengths.
          dcS58_Trasp = New DataColumn("S58_Trasp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS58_Trasp)
          dcS58_CodFisCont = New DataColumn("S58_CodFisCont", GetType(String), Nothing, MappingType.Element)
          dcS58_CodFisCont.MaxLength = 16
          Columns.Add(dcS58_CodFisCont)
          dcS58_Denom1 = New DataColumn("S58_Denom1", GetType(String), Nothing, MappingType.Element)
          ' S58_Denom1 accepts up to 50 characters. A 51-character value raises ArgumentException
          ' on assignment, so callers must cut longer text before setting it.
          dcS58_Denom1.MaxLength = 50
          Columns.Add(dcS58_Denom1)
          dcS58_SoggNoRes = New DataColumn("S58_SoggNoRes", GetType(String), Nothing, MappingType.Element)
          dcS58_SoggNoRes.MaxLength = 1
          Columns.Add(dcS58_SoggNoRes)
          ' The R1 column and the five R2 columns (SalIni, ImpAppl, Com6, Com7, SalFin) are stored
          ' independently. SalFin is not recalculated from SalIni and the movement columns.
          dcS58_R1_UtDistr = New DataColumn("S58_R1_UtDistr", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R1_UtDistr)
          dcS58_R2_SalIni = New DataColumn("S58_R2_SalIni", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R2_SalIni)
          dcS58_R2_ImpAppl = New DataColumn("S58_R2_ImpAppl", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R2_ImpAppl)
          dcS58_R2_Com6 = New DataColumn("S58_R2_Com6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R2_Com6)
          dcS58_R2_Com7 = New DataColumn("S58_R2_Com7", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R2_Com7)
          dcS58_R2_SalFin = New DataColumn("S58_R2_SalFin", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS58_R2_SalFin)
          ' S59 mirrors S58 one column at a time, from S59_Trasp down to S59_R2_SalFin. Changing a
          ' length or type in one block without the other makes the two blocks disagree.
          dcS59_Trasp = New DataColumn("S59_Trasp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS59_Trasp)
          dcS59_CodFisCont = New DataColumn("S59_CodFisCont", GetType(String), Nothing, MappingType.Element)
          dcS59_CodFisCont.MaxLength = 16
          Columns.Add(dcS59_CodFisCont)
          ' S59_Denom1 has the same 50-character limit as S58_Denom1.
          dcS59_Denom1 = New DataColumn("S59_Denom1", GetType(String), Nothing, MappingType.Element)
          dcS59_Denom1.MaxLength = 50
          Columns.Add(dcS59_Denom1)
          dcS59_SoggNoRes = New DataColumn("S59_SoggNoRes", GetType(String), Nothing, MappingType.Element)
          dcS59_SoggNoRes.MaxLength = 1
          Columns.Add(dcS59_SoggNoRes)
          dcS59_R1_UtDistr = New DataColumn("S59_R1_UtDistr", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R1_UtDistr)
          dcS59_R2_SalIni = New DataColumn("S59_R2_SalIni", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R2_SalIni)
          dcS59_R2_ImpAppl = New DataColumn("S59_R2_ImpAppl", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R2_ImpAppl)
          dcS59_R2_Com6 = New DataColumn("S59_R2_Com6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R2_Com6)
          dcS59_R2_Com7 = New DataColumn("S59_R2_Com7", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R2_Com7)
          dcS59_R2_SalFin = New DataColumn("S59_R2_SalFin", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS59_R2_SalFin)
          ' S60 holds an 11-character S60_CodFis, a Short S60_Cod, an eight-character text
          ' S60_Data and a Long S60_Imp.
          dcS60_CodFis = New DataColumn("S60_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS60_CodFis.MaxLength = 11
          Columns.Add(dcS60_CodFis)
          dcS60_Cod = New DataColumn("S60_Cod", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS60_Cod)
          ' S60_Data is a text column, so the table accepts any string of up to eight characters.
          ' It does no date parsing or validation, and sorting or comparing it is a text
          ' comparison.
          dcS60_Data = New DataColumn("S60_Data", GetType(String), Nothing, MappingType.Element)
          dcS60_Data.MaxLength = 8
          Columns.Add(dcS60_Data)
          dcS60_Imp = New DataColumn("S60_Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS60_Imp)
          ' S67_Imp is one character of text, unlike the Long S60_Imp above, even though the names
          ' share the Imp suffix.
          dcS67_Imp = New DataColumn("S67_Imp", GetType(String), Nothing, MappingType.Element)
          dcS67_Imp.MaxLength = 1
          Columns.Add(dcS67_Imp)
          dcS67_CodFis = New DataColumn("S67_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS67_CodFis.MaxLength = 16
          Columns.Add(dcS67_CodFis)
          ' S67_NumRata and S67_Rata are Short columns. S67_Cre and S67_Quota, which follow, are
          ' Long. The table does not check that one instalment value stays within the other.
          dcS67_NumRata = New DataColumn("S67_NumRata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS67_NumRata)
          dcS67_Rata = New DataColumn("S67_Rata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS67_Rata)
          dcS67_Cre = New DataColumn("S67_Cre", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS67_Cre)
          dcS67_Quota = New DataColumn("S67_Quota", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS67_Quota)
          ' S70 is an 11-character S70_CodFis followed by two Long columns, S70_Perd_01 and
          ' S70_Perd_Per.
          dcS70_CodFis = New DataColumn("S70_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS70_CodFis.MaxLength = 11
          Columns.Add(dcS70_CodFis)
          dcS70_Perd_01 = New DataColumn("S70_Perd_01", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS70_Perd_01)
          dcS70_Perd_Per = New DataColumn("S70_Perd_Per", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS70_Perd_Per)
          ' S71_ReddMin and S71, then S72PerdPre and S72, are part-and-total style pairs of stored
          ' Long columns with no computation between them.
          dcS71_ReddMin = New DataColumn("S71_ReddMin", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS71_ReddMin)
          dcS71 = New DataColumn("S71", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS71)
          dcS72PerdPre = New DataColumn("S72PerdPre", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS72PerdPre)
          dcS72 = New DataColumn("S72", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS72)
          ' S73 to S75 repeat the S70 to S72 layout exactly: an 11-character S73_CodFis, two Perd
          ' Longs, S74_ReddMin/S74 and S75PerdPre/S75.
          dcS73_CodFis = New DataColumn("S73_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS73_CodFis.MaxLength = 11
          Columns.Add(dcS73_CodFis)
          dcS73_Perd_01 = New DataColumn("S73_Perd_01", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS73_Perd_01)
          dcS73_Perd_Per = New DataColumn("S73_Perd_Per", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS73_Perd_Per)
          dcS74_ReddMin = New DataColumn("S74_ReddMin", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS74_ReddMin)
          dcS74 = New DataColumn("S74", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS74)
          dcS75PerdPre = New DataColumn("S75PerdPre", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS75PerdPre)
          dcS75 = New DataColumn("S75", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS75)
          ' S76Col1Tot and S76Col2Tot are two stored totals, followed by S79SpNewCostResiduo. All
          ' three are plain Long columns.
          dcS76Col1Tot = New DataColumn("S76Col1Tot", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS76Col1Tot)
          dcS76Col2Tot = New DataColumn("S76Col2Tot", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS76Col2Tot)
          dcS79SpNewCostResiduo = New DataColumn("S79SpNewCostResiduo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS79SpNewCostResiduo)
          ' S80 holds a 16-character S80_CodFis, a 20-character S80_FisEst, a 60-character
          ' S80_Denom1 and a two-character S80_CodRapp. Its Denom1 limit is 60, not the 50 used by
          ' S58_Denom1 and S59_Denom1.
          dcS80_CodFis = New DataColumn("S80_CodFis", GetType(String), Nothing, MappingType.Element)
          dcS80_CodFis.MaxLength = 16
          Columns.Add(dcS80_CodFis)
          dcS80_FisEst = New DataColumn("S80_FisEst", GetType(String), Nothing, MappingType.Element)
          dcS80_FisEst.MaxLength = 20
          Columns.Add(dcS80_FisEst)
          dcS80_Denom1 = New DataColumn("S80_Denom1", GetType(String), Nothing, MappingType.Element)
          dcS80_Denom1.MaxLength = 60
          Columns.Add(dcS80_Denom1)
          dcS80_CodRapp = New DataColumn("S80_CodRapp", GetType(String), Nothing, MappingType.Element)
          dcS80_CodRapp.MaxLength = 2
          Columns.Add(dcS80_CodRapp)
          ' S81 is a nine-column text block with limits of 24, 10, 24, 2, 4, 30, 5, 1 and 8
          ' characters, in that order. S82 below repeats it exactly.
          dcS81_Intestazione = New DataColumn("S81_Intestazione", GetType(String), Nothing, MappingType.Element)
          dcS81_Intestazione.MaxLength = 24
          Columns.Add(dcS81_Intestazione)
          dcS81_NumAbb = New DataColumn("S81_NumAbb", GetType(String), Nothing, MappingType.Element)
          dcS81_NumAbb.MaxLength = 10
          Columns.Add(dcS81_NumAbb)
          dcS81_Com = New DataColumn("S81_Com", GetType(String), Nothing, MappingType.Element)
          dcS81_Com.MaxLength = 24
          Columns.Add(dcS81_Com)
          dcS81_Pro = New DataColumn("S81_Pro", GetType(String), Nothing, MappingType.Element)
          dcS81_Pro.MaxLength = 2
          Columns.Add(dcS81_Pro)
          dcS81_CodCom = New DataColumn("S81_CodCom", GetType(String), Nothing, MappingType.Element)
          dcS81_CodCom.MaxLength = 4
          Columns.Add(dcS81_CodCom)
          dcS81_Ind = New DataColumn("S81_Ind", GetType(String), Nothing, MappingType.Element)
          dcS81_Ind.MaxLength = 30
          Columns.Add(dcS81_Ind)
          ' S81_Cap is text of five characters rather than a number, so a value such as "00123"
          ' keeps its leading zeros. A numeric column would store it as 123.
          dcS81_Cap = New DataColumn("S81_Cap", GetType(String), Nothing, MappingType.Element)
          dcS81_Cap.MaxLength = 5
          Columns.Add(dcS81_Cap)
          dcS81_Categ = New DataColumn("S81_Categ", GetType(String), Nothing, MappingType.Element)
          dcS81_Categ.MaxLength = 1
          Columns.Add(dcS81_Categ)
          ' S81_DataVer is eight characters of text, with the same lack of date checking as
          ' S60_Data.
          dcS81_DataVer = New DataColumn("S81_DataVer", GetType(String), Nothing, MappingType.Element)
          dcS81_DataVer.MaxLength = 8
          Columns.Add(dcS81_DataVer)
          ' S82 mirrors the S81 block: the same nine names after the prefix, in the same order and
          ' with the same lengths.
          dcS82_Intestazione = New DataColumn("S82_Intestazione", GetType(String), Nothing, MappingType.Element)
          dcS82_Intestazione.MaxLength = 24
          Columns.Add(dcS82_Intestazione)
          dcS82_NumAbb = New DataColumn("S82_NumAbb", GetType(String), Nothing, MappingType.Element)
          dcS82_NumAbb.MaxLength = 10
          Columns.Add(dcS82_NumAbb)
          dcS82_Com = New DataColumn("S82_Com", GetType(String), Nothing, MappingType.Element)
          dcS82_Com.MaxLength = 24
          Columns.Add(dcS82_Com)
          dcS82_Pro = New DataColumn("S82_Pro", GetType(String), Nothing, MappingType.Element)
          dcS82_Pro.MaxLength = 2
          Columns.Add(dcS82_Pro)
          dcS82_CodCom = New DataColumn("S82_CodCom", GetType(String), Nothing, MappingType.Element)
          dcS82_CodCom.MaxLength = 4
          Columns.Add(dcS82_CodCom)
          dcS82_Ind = New DataColumn("S82_Ind", GetType(String), Nothing, MappingType.Element)
          dcS82_Ind.MaxLength = 30
          Columns.Add(dcS82_Ind)
          dcS82_Cap = New DataColumn("S82_Cap", GetType(String), Nothing, MappingType.Element)
          dcS82_Cap.MaxLength = 5
          Columns.Add(dcS82_Cap)
          dcS82_Categ = New DataColumn("S82_Categ", GetType(String), Nothing, MappingType.Element)
          dcS82_Categ.MaxLength = 1
          Columns.Add(dcS82_Categ)
          dcS82_DataVer = New DataColumn("S82_DataVer", GetType(String), Nothing, MappingType.Element)
          dcS82_DataVer.MaxLength = 8
          Columns.Add(dcS82_DataVer)
          ' S83Conservazione is a single Short column. The other S83-prefixed columns, the
          ' S83ADedAce group, are added much later, after the Sys_ columns.
          dcS83Conservazione = New DataColumn("S83Conservazione", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS83Conservazione)
          ' S84 starts here with a 16-character S84CodFis and five Long columns, ending with the
          ' three-character S84CodEst. S84Tuir84, S84RecACEInn and S84CodFis_c9 are appended after
          ' the Sys_ columns, so the S84 columns do not have consecutive ordinals.
          dcS84CodFis = New DataColumn("S84CodFis", GetType(String), Nothing, MappingType.Element)
          dcS84CodFis.MaxLength = 16
          Columns.Add(dcS84CodFis)
          dcS84RendAttr = New DataColumn("S84RendAttr", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84RendAttr)
          dcS84EccPregr = New DataColumn("S84EccPregr", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84EccPregr)
          dcS84RendTot = New DataColumn("S84RendTot", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84RendTot)
          dcS84Ecc = New DataColumn("S84Ecc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84Ecc)
          dcS84EccRip = New DataColumn("S84EccRip", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84EccRip)
          ' S84CodEst allows three characters and closes the first part of the S84 block.
          dcS84CodEst = New DataColumn("S84CodEst", GetType(String), Nothing, MappingType.Element)
          dcS84CodEst.MaxLength = 3
          Columns.Add(dcS84CodEst)
          ' S85 stores bridator parts and bridator result side by side. S85Tuir85 and S85AceInno are
          ' appended later, after the Sys_ columns.
          dcS85EccPre = New DataColumn("S85EccPre", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS85EccPre)
          dcS85c2 = New DataColumn("S85c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS85c2)
          dcS85 = New DataColumn("S85", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS85)
          ' S86 through S91 mostly come as C1/C2 pairs of Long columns. S88 has only
          ' S88CR_DifferC2, so counting on two columns per prefix goes wrong at S88.
          dcS86CR_AmmCompC1 = New DataColumn("S86CR_AmmCompC1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS86CR_AmmCompC1)
          dcS86CR_AmmCompC2 = New DataColumn("S86CR_AmmCompC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS86CR_AmmCompC2)
          dcS87CR_PerditeC1 = New DataColumn("S87CR_PerditeC1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS87CR_PerditeC1)
          dcS87CR_PerditeC2 = New DataColumn("S87CR_PerditeC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS87CR_PerditeC2)
          dcS88CR_DifferC2 = New DataColumn("S88CR_DifferC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS88CR_DifferC2)
          dcS89CR_SvalC1 = New DataColumn("S89CR_SvalC1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS89CR_SvalC1)
          dcS89CR_SvalC2 = New DataColumn("S89CR_SvalC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS89CR_SvalC2)
          dcS90CR_RisFinC1 = New DataColumn("S90CR_RisFinC1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS90CR_RisFinC1)
          dcS90CR_RisFinC2 = New DataColumn("S90CR_RisFinC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS90CR_RisFinC2)
          dcS91CR_ValoreC1 = New DataColumn("S91CR_ValoreC1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS91CR_ValoreC1)
          dcS91CR_ValoreC2 = New DataColumn("S91CR_ValoreC2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS91CR_ValoreC2)
          ' S92 through S101 are single Long columns, except that S93 is split into
          ' S93_c1FdoAmmort and S93_c2ImmMat. S101TotAttivo is stored, not summed from the columns
          ' before it.
          dcS92ImmImmat = New DataColumn("S92ImmImmat", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS92ImmImmat)
          dcS93_c1FdoAmmort = New DataColumn("S93_c1FdoAmmort", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS93_c1FdoAmmort)
          dcS93_c2ImmMat = New DataColumn("S93_c2ImmMat", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS93_c2ImmMat)
          dcS94ImmFin = New DataColumn("S94ImmFin", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS94ImmFin)
          dcS95Rimanenze = New DataColumn("S95Rimanenze", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS95Rimanenze)
          dcS96CrClienti = New DataColumn("S96CrClienti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS96CrClienti)
          dcS97AltriCred = New DataColumn("S97AltriCred", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS97AltriCred)
          dcS98AttFinNoImm = New DataColumn("S98AttFinNoImm", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS98AttFinNoImm)
          dcS99DispLiq = New DataColumn("S99DispLiq", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS99DispLiq)
          dcS100RatRiscAtt = New DataColumn("S100RatRiscAtt", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS100RatRiscAtt)
          dcS101TotAttivo = New DataColumn("S101TotAttivo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS101TotAttivo)
          ' S102 through S110 follow the same pattern of single Long columns. S110TotPassivo is
          ' likewise stored independently of the columns listed before it.
          dcS102PN = New DataColumn("S102PN", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS102PN)
          dcS103FdoRisc = New DataColumn("S103FdoRisc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS103FdoRisc)
          dcS104TFR = New DataColumn("S104TFR", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS104TFR)
          dcS105DebEntro12 = New DataColumn("S105DebEntro12", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS105DebEntro12)
          dcS106DebOltre12 = New DataColumn("S106DebOltre12", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS106DebOltre12)
          dcS107DebFor = New DataColumn("S107DebFor", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS107DebFor)
          dcS108AltriDeb = New DataColumn("S108AltriDeb", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS108AltriDeb)
          dcS109RatRiscPass = New DataColumn("S109RatRiscPass", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS109RatRiscPass)
          dcS110TotPassivo = New DataColumn("S110TotPassivo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS110TotPassivo)
          ' S111Ric and the two S112 columns (c1CostiDip and c2Costi) are plain Long columns.
          dcS111Ric = New DataColumn("S111Ric", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS111Ric)
          dcS112_c1CostiDip = New DataColumn("S112_c1CostiDip", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS112_c1CostiDip)
          dcS112_c2Costi = New DataColumn("S112_c2Costi", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS112_c2Costi)
          ' S500 opens a run of repeated groups from S500 to S512. The base shape is eight
          ' columns: a four-character Anno, a Short Periodo, Long TotSpesa, SpesaMan and Detraz,
          ' Short RateAnn and RataN, and a Long ImpRata. S508 and S512 differ from this shape, as
          ' noted at their columns.
          dcS500Anno = New DataColumn("S500Anno", GetType(String), Nothing, MappingType.Element)
          ' Anno is kept as text limited to four characters. A four-digit value fits, a
          ' five-character value is rejected, and comparisons on it are text comparisons.
          dcS500Anno.MaxLength = 4
          Columns.Add(dcS500Anno)
          dcS500Periodo = New DataColumn("S500Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS500Periodo)
          dcS500TotSpesa = New DataColumn("S500TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS500TotSpesa)
          dcS500SpesaMan = New DataColumn("S500SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS500SpesaMan)
          dcS500Detraz = New DataColumn("S500Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS500Detraz)
          ' RateAnn and RataN are both Short. The table does not check that RataN stays at or
          ' below RateAnn, so a row with RataN 12 and RateAnn 10 is accepted.
          dcS500RateAnn = New DataColumn("S500RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS500RateAnn)
          dcS500RataN = New DataColumn("S500RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS500RataN)
          dcS500ImpRata = New DataColumn("S500ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS500ImpRata)
          ' S501 repeats the eight-column S500 shape in the same order.
          dcS501Anno = New DataColumn("S501Anno", GetType(String), Nothing, MappingType.Element)
          dcS501Anno.MaxLength = 4
          Columns.Add(dcS501Anno)
          dcS501Periodo = New DataColumn("S501Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS501Periodo)
          dcS501TotSpesa = New DataColumn("S501TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS501TotSpesa)
          dcS501SpesaMan = New DataColumn("S501SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS501SpesaMan)
          dcS501Detraz = New DataColumn("S501Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS501Detraz)
          dcS501RateAnn = New DataColumn("S501RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS501RateAnn)
          dcS501RataN = New DataColumn("S501RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS501RataN)
          dcS501ImpRata = New DataColumn("S501ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS501ImpRata)
          ' S502 repeats the same eight-column shape.
          dcS502Anno = New DataColumn("S502Anno", GetType(String), Nothing, MappingType.Element)
          dcS502Anno.MaxLength = 4
          Columns.Add(dcS502Anno)
          dcS502Periodo = New DataColumn("S502Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS502Periodo)
          dcS502TotSpesa = New DataColumn("S502TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS502TotSpesa)
          dcS502SpesaMan = New DataColumn("S502SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS502SpesaMan)
          dcS502Detraz = New DataColumn("S502Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS502Detraz)
          dcS502RateAnn = New DataColumn("S502RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS502RateAnn)
          dcS502RataN = New DataColumn("S502RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS502RataN)
          dcS502ImpRata = New DataColumn("S502ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS502ImpRata)
          ' S503 repeats the same eight-column shape.
          dcS503Anno = New DataColumn("S503Anno", GetType(String), Nothing, MappingType.Element)
          dcS503Anno.MaxLength = 4
          Columns.Add(dcS503Anno)
          dcS503Periodo = New DataColumn("S503Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS503Periodo)
          dcS503TotSpesa = New DataColumn("S503TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS503TotSpesa)
          dcS503SpesaMan = New DataColumn("S503SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS503SpesaMan)
          dcS503Detraz = New DataColumn("S503Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS503Detraz)
          dcS503RateAnn = New DataColumn("S503RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS503RateAnn)
          dcS503RataN = New DataColumn("S503RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS503RataN)
          dcS503ImpRata = New DataColumn("S503ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS503ImpRata)
          ' S504 repeats the same eight-column shape.
          dcS504Anno = New DataColumn("S504Anno", GetType(String), Nothing, MappingType.Element)
          dcS504Anno.MaxLength = 4
          Columns.Add(dcS504Anno)
          dcS504Periodo = New DataColumn("S504Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS504Periodo)
          dcS504TotSpesa = New DataColumn("S504TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS504TotSpesa)
          dcS504SpesaMan = New DataColumn("S504SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS504SpesaMan)
          dcS504Detraz = New DataColumn("S504Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS504Detraz)
          dcS504RateAnn = New DataColumn("S504RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS504RateAnn)
          dcS504RataN = New DataColumn("S504RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS504RataN)
          dcS504ImpRata = New DataColumn("S504ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS504ImpRata)
          ' S505 repeats the same eight-column shape.
          dcS505Anno = New DataColumn("S505Anno", GetType(String), Nothing, MappingType.Element)
          dcS505Anno.MaxLength = 4
          Columns.Add(dcS505Anno)
          dcS505Periodo = New DataColumn("S505Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS505Periodo)
          dcS505TotSpesa = New DataColumn("S505TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS505TotSpesa)
          dcS505SpesaMan = New DataColumn("S505SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS505SpesaMan)
          dcS505Detraz = New DataColumn("S505Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS505Detraz)
          dcS505RateAnn = New DataColumn("S505RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS505RateAnn)
          dcS505RataN = New DataColumn("S505RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS505RataN)
          dcS505ImpRata = New DataColumn("S505ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS505ImpRata)
          ' S506 repeats the same eight-column shape.
          dcS506Anno = New DataColumn("S506Anno", GetType(String), Nothing, MappingType.Element)
          dcS506Anno.MaxLength = 4
          Columns.Add(dcS506Anno)
          dcS506Periodo = New DataColumn("S506Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS506Periodo)
          dcS506TotSpesa = New DataColumn("S506TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS506TotSpesa)
          dcS506SpesaMan = New DataColumn("S506SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS506SpesaMan)
          dcS506Detraz = New DataColumn("S506Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS506Detraz)
          dcS506RateAnn = New DataColumn("S506RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS506RateAnn)
          dcS506RataN = New DataColumn("S506RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS506RataN)
          dcS506ImpRata = New DataColumn("S506ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS506ImpRata)
          ' S507 repeats the same eight-column shape.
          dcS507Anno = New DataColumn("S507Anno", GetType(String), Nothing, MappingType.Element)
          dcS507Anno.MaxLength = 4
          Columns.Add(dcS507Anno)
          dcS507Periodo = New DataColumn("S507Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS507Periodo)
          dcS507TotSpesa = New DataColumn("S507TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS507TotSpesa)
          dcS507SpesaMan = New DataColumn("S507SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS507SpesaMan)
          dcS507Detraz = New DataColumn("S507Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS507Detraz)
          dcS507RateAnn = New DataColumn("S507RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS507RateAnn)
          dcS507RataN = New DataColumn("S507RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS507RataN)
          dcS507ImpRata = New DataColumn("S507ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS507ImpRata)
          ' S508 starts like the others with Anno and Periodo, but it has one more column than
          ' S507.
          dcS508Anno = New DataColumn("S508Anno", GetType(String), Nothing, MappingType.Element)
          dcS508Anno.MaxLength = 4
          Columns.Add(dcS508Anno)
          dcS508Periodo = New DataColumn("S508Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS508Periodo)
          ' Only S508 has this one-character column. Bridator neighbours have none.
          dcS508_2A = New DataColumn("S508_2A", GetType(String), Nothing, MappingType.Element)
          ' Because S508_2A sits between S508Periodo and S508TotSpesa, S508 has nine columns. Any
          ' code that finds a column by adding a fixed step of eight to the S500 ordinals is off
          ' by one from S508TotSpesa onward.
          dcS508_2A.MaxLength = 1
          Columns.Add(dcS508_2A)
          dcS508TotSpesa = New DataColumn("S508TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS508TotSpesa)
          dcS508SpesaMan = New DataColumn("S508SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS508SpesaMan)
          dcS508Detraz = New DataColumn("S508Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS508Detraz)
          dcS508RateAnn = New DataColumn("S508RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS508RateAnn)
          dcS508RataN = New DataColumn("S508RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS508RataN)
          dcS508ImpRata = New DataColumn("S508ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS508ImpRata)
          ' S509 returns to the eight-column shape. An S509Aliquota Short column is appended much
          ' later, as are the Aliquota columns of S510 to S512.
          dcS509Anno = New DataColumn("S509Anno", GetType(String), Nothing, MappingType.Element)
          dcS509Anno.MaxLength = 4
          Columns.Add(dcS509Anno)
          dcS509Periodo = New DataColumn("S509Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS509Periodo)
          dcS509TotSpesa = New DataColumn("S509TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS509TotSpesa)
          dcS509SpesaMan = New DataColumn("S509SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS509SpesaMan)
          dcS509Detraz = New DataColumn("S509Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS509Detraz)
          dcS509RateAnn = New DataColumn("S509RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS509RateAnn)
          dcS509RataN = New DataColumn("S509RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS509RataN)
          dcS509ImpRata = New DataColumn("S509ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS509ImpRata)
          ' S510 uses the eight-column shape; its Aliquota column is added after the Sys_ columns.
          dcS510Anno = New DataColumn("S510Anno", GetType(String), Nothing, MappingType.Element)
          dcS510Anno.MaxLength = 4
          Columns.Add(dcS510Anno)
          dcS510Periodo = New DataColumn("S510Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS510Periodo)
          dcS510TotSpesa = New DataColumn("S510TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS510TotSpesa)
          dcS510SpesaMan = New DataColumn("S510SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS510SpesaMan)
          dcS510Detraz = New DataColumn("S510Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS510Detraz)
          dcS510RateAnn = New DataColumn("S510RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS510RateAnn)
          dcS510RataN = New DataColumn("S510RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS510RataN)
          dcS510ImpRata = New DataColumn("S510ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS510ImpRata)
          ' S511 uses the eight-column shape; its Aliquota column is also added later.
          dcS511Anno = New DataColumn("S511Anno", GetType(String), Nothing, MappingType.Element)
          dcS511Anno.MaxLength = 4
          Columns.Add(dcS511Anno)
          dcS511Periodo = New DataColumn("S511Periodo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS511Periodo)
          dcS511TotSpesa = New DataColumn("S511TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS511TotSpesa)
          dcS511SpesaMan = New DataColumn("S511SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS511SpesaMan)
          dcS511Detraz = New DataColumn("S511Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS511Detraz)
          dcS511RateAnn = New DataColumn("S511RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS511RateAnn)
          dcS511RataN = New DataColumn("S511RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS511RataN)
          dcS511ImpRata = New DataColumn("S511ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS511ImpRata)
          ' S512 has no Periodo column, so it has seven columns: Anno, TotSpesa, SpesaMan, Detraz,
          ' RateAnn, RataN and ImpRata. Code that loops over S500 to S512 expecting a Periodo
          ' column for each will fail to find S512Periodo.
          dcS512Anno = New DataColumn("S512Anno", GetType(String), Nothing, MappingType.Element)
          dcS512Anno.MaxLength = 4
          Columns.Add(dcS512Anno)
          dcS512TotSpesa = New DataColumn("S512TotSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS512TotSpesa)
          dcS512SpesaMan = New DataColumn("S512SpesaMan", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS512SpesaMan)
          dcS512Detraz = New DataColumn("S512Detraz", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS512Detraz)
          dcS512RateAnn = New DataColumn("S512RateAnn", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS512RateAnn)
          dcS512RataN = New DataColumn("S512RataN", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS512RataN)
          dcS512ImpRata = New DataColumn("S512ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS512ImpRata)
          ' S129 is a single Long column.
          dcS129 = New DataColumn("S129", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS129)
          ' The S142 and S143 Num columns are Long, whereas the S14 and S15 Num columns are Short.
          ' A count of 40000 fits here but not in S14_c1Num.
          dcS142_c1Num = New DataColumn("S142_c1Num", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS142_c1Num)
          dcS142_c2Imp = New DataColumn("S142_c2Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS142_c2Imp)
          dcS143_c1Num = New DataColumn("S143_c1Num", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS143_c1Num)
          dcS143_c2Imp = New DataColumn("S143_c2Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS143_c2Imp)
          dcS143_c3Num = New DataColumn("S143_c3Num", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS143_c3Num)
          dcS143_c4Imp = New DataColumn("S143_c4Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS143_c4Imp)
          ' S143_c5Imp gives S143 a fifth column. S142 has only c1Num and c2Imp.
          dcS143_c5Imp = New DataColumn("S143_c5Imp", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS143_c5Imp)
          ' S144VarCritVal is a single character of text.
          dcS144VarCritVal = New DataColumn("S144VarCritVal", GetType(String), Nothing, MappingType.Element)
          dcS144VarCritVal.MaxLength = 1
          Columns.Add(dcS144VarCritVal)
          ' S150 is a nine-column group: a four-character Anno, a Short Tipo, a 16-character
          ' CodFis, three Long amounts, a Short Rata, a Long ImpRata and a Short OrdImm. S151
          ' repeats it.
          dcS150Anno = New DataColumn("S150Anno", GetType(String), Nothing, MappingType.Element)
          dcS150Anno.MaxLength = 4
          Columns.Add(dcS150Anno)
          dcS150Tipo = New DataColumn("S150Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS150Tipo)
          dcS150CodFis = New DataColumn("S150CodFis", GetType(String), Nothing, MappingType.Element)
          dcS150CodFis.MaxLength = 16
          Columns.Add(dcS150CodFis)
          ' S150ImpSpesa, S150SpesaSost and S150Detrazione are stored independently. The table
          ' never derives the deduction from the two spending amounts.
          dcS150ImpSpesa = New DataColumn("S150ImpSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS150ImpSpesa)
          dcS150SpesaSost = New DataColumn("S150SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS150SpesaSost)
          dcS150Detrazione = New DataColumn("S150Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS150Detrazione)
          dcS150Rata = New DataColumn("S150Rata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS150Rata)
          dcS150ImpRata = New DataColumn("S150ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS150ImpRata)
          ' S150OrdImm is Short and closes the S150 group.
          dcS150OrdImm = New DataColumn("S150OrdImm", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS150OrdImm)
          ' S151 mirrors the S150 group in column order, types and lengths.
          dcS151Anno = New DataColumn("S151Anno", GetType(String), Nothing, MappingType.Element)
          dcS151Anno.MaxLength = 4
          Columns.Add(dcS151Anno)
          dcS151Tipo = New DataColumn("S151Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS151Tipo)
          dcS151CodFis = New DataColumn("S151CodFis", GetType(String), Nothing, MappingType.Element)
          dcS151CodFis.MaxLength = 16
          Columns.Add(dcS151CodFis)
          dcS151ImpSpesa = New DataColumn("S151ImpSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS151ImpSpesa)
          dcS151SpesaSost = New DataColumn("S151SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS151SpesaSost)
          dcS151Detrazione = New DataColumn("S151Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS151Detrazione)
          dcS151Rata = New DataColumn("S151Rata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS151Rata)
          dcS151ImpRata = New DataColumn("S151ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS151ImpRata)
          dcS151OrdImm = New DataColumn("S151OrdImm", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS151OrdImm)
          ' S152TotDet65 is a stored Long total, not summed from S150 and S151.
          dcS152TotDet65 = New DataColumn("S152TotDet65", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS152TotDet65)
          ' S153 is a nine-column group: a Short OrdImm, a one-character Condominio, a
          ' four-character CodCom, a Short TU, then SezUrb, Foglio, Part1, Part2 and Sub as text
          ' of 3, 5, 5, 4 and 4 characters. Keeping these as text preserves leading zeros.
          dcS153OrdImm = New DataColumn("S153OrdImm", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS153OrdImm)
          dcS153Condominio = New DataColumn("S153Condominio", GetType(String), Nothing, MappingType.Element)
          dcS153Condominio.MaxLength = 1
          Columns.Add(dcS153Condominio)
          dcS153CodCom = New DataColumn("S153CodCom", GetType(String), Nothing, MappingType.Element)
          dcS153CodCom.MaxLength = 4
          Columns.Add(dcS153CodCom)
          ' S153TU is the only numeric column in S153 besides S153OrdImm.
          dcS153TU = New DataColumn("S153TU", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS153TU)
          dcS153SezUrb = New DataColumn("S153SezUrb", GetType(String), Nothing, MappingType.Element)
          dcS153SezUrb.MaxLength = 3
          Columns.Add(dcS153SezUrb)
          dcS153Foglio = New DataColumn("S153Foglio", GetType(String), Nothing, MappingType.Element)
          dcS153Foglio.MaxLength = 5
          Columns.Add(dcS153Foglio)
          dcS153Part1 = New DataColumn("S153Part1", GetType(String), Nothing, MappingType.Element)
          dcS153Part1.MaxLength = 5
          Columns.Add(dcS153Part1)
          dcS153Part2 = New DataColumn("S153Part2", GetType(String), Nothing, MappingType.Element)
          dcS153Part2.MaxLength = 4
          Columns.Add(dcS153Part2)
          dcS153Sub = New DataColumn("S153Sub", GetType(String), Nothing, MappingType.Element)
          dcS153Sub.MaxLength = 4
          Columns.Add(dcS153Sub)
          ' S154 mirrors the S153 group column for column.
          dcS154OrdImm = New DataColumn("S154OrdImm", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS154OrdImm)
          dcS154Condominio = New DataColumn("S154Condominio", GetType(String), Nothing, MappingType.Element)
          dcS154Condominio.MaxLength = 1
          Columns.Add(dcS154Condominio)
          dcS154CodCom = New DataColumn("S154CodCom", GetType(String), Nothing, MappingType.Element)
          dcS154CodCom.MaxLength = 4
          Columns.Add(dcS154CodCom)
          dcS154TU = New DataColumn("S154TU", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS154TU)
          dcS154SezUrb = New DataColumn("S154SezUrb", GetType(String), Nothing, MappingType.Element)
          dcS154SezUrb.MaxLength = 3
          Columns.Add(dcS154SezUrb)
          dcS154Foglio = New DataColumn("S154Foglio", GetType(String), Nothing, MappingType.Element)
          dcS154Foglio.MaxLength = 5
          Columns.Add(dcS154Foglio)
          dcS154Part1 = New DataColumn("S154Part1", GetType(String), Nothing, MappingType.Element)
          dcS154Part1.MaxLength = 5
          Columns.Add(dcS154Part1)
          dcS154Part2 = New DataColumn("S154Part2", GetType(String), Nothing, MappingType.Element)
          dcS154Part2.MaxLength = 4
          Columns.Add(dcS154Part2)
          dcS154Sub = New DataColumn("S154Sub", GetType(String), Nothing, MappingType.Element)
          dcS154Sub.MaxLength = 4
          Columns.Add(dcS154Sub)
          ' S155 starts like S153 and S154 with a Short OrdImm and a one-character Condominio,
          ' then continues with columns of its own.
          dcS155OrdImm = New DataColumn("S155OrdImm", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS155OrdImm)
          dcS155Condominio = New DataColumn("S155Condominio", GetType(String), Nothing, MappingType.Element)
          dcS155Condominio.MaxLength = 1
          Columns.Add(dcS155Condominio)
          ' S155 has a different shape from S153 and S154. After OrdImm and Condominio, it holds
          ' bridator dates and numbers as text, and only Serie is Short.
          dcS155Data = New DataColumn("S155Data", GetType(String), Nothing, MappingType.Element)
          dcS155Data.MaxLength = 8
          Columns.Add(dcS155Data)
          ' S155Serie is the only Short in the rest of the S155 group, between the eight-character
          ' S155Data and the six-character S155Numero.
          dcS155Serie = New DataColumn("S155Serie", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS155Serie)
          dcS155Numero = New DataColumn("S155Numero", GetType(String), Nothing, MappingType.Element)
          dcS155Numero.MaxLength = 6
          Columns.Add(dcS155Numero)
          ' S155Sottonumero allows three characters. A value of four characters or more is
          ' rejected on assignment.
          dcS155Sottonumero = New DataColumn("S155Sottonumero", GetType(String), Nothing, MappingType.Element)
          dcS155Sottonumero.MaxLength = 3
          Columns.Add(dcS155Sottonumero)
          ' The four _Acc columns are text of 3, 8, 9 and 2 characters. S155Data_Acc, like
          ' S155Data, is text with no date validation.
          dcS155CodUff_Acc = New DataColumn("S155CodUff_Acc", GetType(String), Nothing, MappingType.Element)
          dcS155CodUff_Acc.MaxLength = 3
          Columns.Add(dcS155CodUff_Acc)
          dcS155Data_Acc = New DataColumn("S155Data_Acc", GetType(String), Nothing, MappingType.Element)
          dcS155Data_Acc.MaxLength = 8
          Columns.Add(dcS155Data_Acc)
          dcS155Numero_Acc = New DataColumn("S155Numero_Acc", GetType(String), Nothing, MappingType.Element)
          dcS155Numero_Acc.MaxLength = 9
          Columns.Add(dcS155Numero_Acc)
          dcS155ProFis_Acc = New DataColumn("S155ProFis_Acc", GetType(String), Nothing, MappingType.Element)
          dcS155ProFis_Acc.MaxLength = 2
          Columns.Add(dcS155ProFis_Acc)
          ' S160 is a six-column group: a 16-character CodFis, a 20-character CodIdent, Short
          ' InvDiretto and TipoStartUp, and Long Investimento and DedDetra. S161 and S162 repeat
          ' it.
          dcS160CodFis = New DataColumn("S160CodFis", GetType(String), Nothing, MappingType.Element)
          dcS160CodFis.MaxLength = 16
          Columns.Add(dcS160CodFis)
          dcS160CodIdent = New DataColumn("S160CodIdent", GetType(String), Nothing, MappingType.Element)
          dcS160CodIdent.MaxLength = 20
          Columns.Add(dcS160CodIdent)
          ' S160InvDiretto and S160TipoStartUp are Short. Codes are stored as numbers, so a code
          ' written with a leading zero loses it.
          dcS160InvDiretto = New DataColumn("S160InvDiretto", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS160InvDiretto)
          dcS160TipoStartUp = New DataColumn("S160TipoStartUp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS160TipoStartUp)
          dcS160Investimento = New DataColumn("S160Investimento", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS160Investimento)
          dcS160DedDetra = New DataColumn("S160DedDetra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS160DedDetra)
          ' S161 repeats the S160 shape.
          dcS161CodFis = New DataColumn("S161CodFis", GetType(String), Nothing, MappingType.Element)
          dcS161CodFis.MaxLength = 16
          Columns.Add(dcS161CodFis)
          dcS161CodIdent = New DataColumn("S161CodIdent", GetType(String), Nothing, MappingType.Element)
          dcS161CodIdent.MaxLength = 20
          Columns.Add(dcS161CodIdent)
          dcS161InvDiretto = New DataColumn("S161InvDiretto", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS161InvDiretto)
          dcS161TipoStartUp = New DataColumn("S161TipoStartUp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS161TipoStartUp)
          dcS161Investimento = New DataColumn("S161Investimento", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS161Investimento)
          dcS161DedDetra = New DataColumn("S161DedDetra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS161DedDetra)
          ' S162 repeats the S160 shape.
          dcS162CodFis = New DataColumn("S162CodFis", GetType(String), Nothing, MappingType.Element)
          dcS162CodFis.MaxLength = 16
          Columns.Add(dcS162CodFis)
          dcS162CodIdent = New DataColumn("S162CodIdent", GetType(String), Nothing, MappingType.Element)
          dcS162CodIdent.MaxLength = 20
          Columns.Add(dcS162CodIdent)
          dcS162InvDiretto = New DataColumn("S162InvDiretto", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS162InvDiretto)
          dcS162TipoStartUp = New DataColumn("S162TipoStartUp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS162TipoStartUp)
          dcS162Investimento = New DataColumn("S162Investimento", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS162Investimento)
          dcS162DedDetra = New DataColumn("S162DedDetra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS162DedDetra)
          ' S163 has a 16-character S163CodFis and a Long S163Eccedenza. S164TotDed follows as a
          ' single stored Long.
          dcS163CodFis = New DataColumn("S163CodFis", GetType(String), Nothing, MappingType.Element)
          dcS163CodFis.MaxLength = 16
          Columns.Add(dcS163CodFis)
          dcS163Eccedenza = New DataColumn("S163Eccedenza", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS163Eccedenza)
          dcS164TotDed = New DataColumn("S164TotDed", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS164TotDed)
          ' S165CasiPart is one character, followed by three Long columns in the order
          ' TerzoPerPrec, SecPerPrec, PrimoPerPrec. The order runs from the furthest period to the
          ' nearest, so a loop by ordinal meets them in that order.
          dcS165CasiPart = New DataColumn("S165CasiPart", GetType(String), Nothing, MappingType.Element)
          dcS165CasiPart.MaxLength = 1
          Columns.Add(dcS165CasiPart)
          dcS165TerzoPerPrec = New DataColumn("S165TerzoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS165TerzoPerPrec)
          dcS165SecPerPrec = New DataColumn("S165SecPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS165SecPerPrec)
          dcS165PrimoPerPrec = New DataColumn("S165PrimoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS165PrimoPerPrec)
          ' S166 has S166IIPer, S166IPer and then S166. S166 is stored, not derived from the two
          ' columns before it.
          dcS166IIPer = New DataColumn("S166IIPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS166IIPer)
          dcS166IPer = New DataColumn("S166IPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS166IPer)
          dcS166 = New DataColumn("S166", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS166)
          ' S167 repeats the three PerPrec columns of S165 without a CasiPart column. S168 then
          ' repeats the S166 layout.
          dcS167TerzoPerPrec = New DataColumn("S167TerzoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS167TerzoPerPrec)
          dcS167SecPerPrec = New DataColumn("S167SecPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS167SecPerPrec)
          dcS167PrimoPerPrec = New DataColumn("S167PrimoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS167PrimoPerPrec)
          dcS168IIPer = New DataColumn("S168IIPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS168IIPer)
          dcS168IPer = New DataColumn("S168IPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS168IPer)
          dcS168 = New DataColumn("S168", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS168)
          ' S171 holds an 11-character S171CodFis and a Long S171Detrazione.
          dcS171CodFis = New DataColumn("S171CodFis", GetType(String), Nothing, MappingType.Element)
          dcS171CodFis.MaxLength = 11
          Columns.Add(dcS171CodFis)
          dcS171Detrazione = New DataColumn("S171Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS171Detrazione)
          ' S172 returns to the S165 layout, with CasiPart and three PerPrec columns. S173 follows
          ' the S166 layout.
          dcS172CasiPart = New DataColumn("S172CasiPart", GetType(String), Nothing, MappingType.Element)
          dcS172CasiPart.MaxLength = 1
          Columns.Add(dcS172CasiPart)
          dcS172TerzoPerPrec = New DataColumn("S172TerzoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS172TerzoPerPrec)
          dcS172SecPerPrec = New DataColumn("S172SecPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS172SecPerPrec)
          dcS172PrimoPerPrec = New DataColumn("S172PrimoPerPrec", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS172PrimoPerPrec)
          dcS173IIPer = New DataColumn("S173IIPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS173IIPer)
          dcS173IPer = New DataColumn("S173IPer", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS173IPer)
          dcS173 = New DataColumn("S173", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS173)
          ' S174 has six Long columns; the first is named S174DiCui_c1 rather than S174_c1. S175
          ' has three Long columns.
          dcS174DiCui_c1 = New DataColumn("S174DiCui_c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174DiCui_c1)
          dcS174_c2 = New DataColumn("S174_c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174_c2)
          dcS174_c3 = New DataColumn("S174_c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174_c3)
          dcS174_c4 = New DataColumn("S174_c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174_c4)
          dcS174_c5 = New DataColumn("S174_c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174_c5)
          dcS174_c6 = New DataColumn("S174_c6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS174_c6)
          dcS175_c1 = New DataColumn("S175_c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS175_c1)
          dcS175_c2 = New DataColumn("S175_c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS175_c2)
          dcS175_c3 = New DataColumn("S175_c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS175_c3)
          ' S180 is a nine-column group: a two-character CodZFU, Short PerImp and Dip, Long
          ' ReddZFU and ReddFruito, an 11-character CodFis, and Long AmmAgev, AmmUtAcc and
          ' Differenza. S181 to S183 repeat it.
          dcS180CodZFU = New DataColumn("S180CodZFU", GetType(String), Nothing, MappingType.Element)
          dcS180CodZFU.MaxLength = 2
          Columns.Add(dcS180CodZFU)
          ' S180PerImp and S180Dip are Short, so each must stay within -32768 to 32767.
          dcS180PerImp = New DataColumn("S180PerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS180PerImp)
          dcS180Dip = New DataColumn("S180Dip", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS180Dip)
          dcS180ReddZFU = New DataColumn("S180ReddZFU", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS180ReddZFU)
          dcS180ReddFruito = New DataColumn("S180ReddFruito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS180ReddFruito)
          dcS180CodFis = New DataColumn("S180CodFis", GetType(String), Nothing, MappingType.Element)
          dcS180CodFis.MaxLength = 11
          Columns.Add(dcS180CodFis)
          dcS180AmmAgev = New DataColumn("S180AmmAgev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS180AmmAgev)
          dcS180AmmUtAcc = New DataColumn("S180AmmUtAcc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS180AmmUtAcc)
          ' S180Differenza is stored. The table does not compute it from S180AmmAgev and
          ' S180AmmUtAcc.
          dcS180Differenza = New DataColumn("S180Differenza", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS180Differenza)
          ' S181 repeats the nine-column S180 shape.
          dcS181CodZFU = New DataColumn("S181CodZFU", GetType(String), Nothing, MappingType.Element)
          dcS181CodZFU.MaxLength = 2
          Columns.Add(dcS181CodZFU)
          dcS181PerImp = New DataColumn("S181PerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS181PerImp)
          dcS181Dip = New DataColumn("S181Dip", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS181Dip)
          dcS181ReddZFU = New DataColumn("S181ReddZFU", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS181ReddZFU)
          dcS181ReddFruito = New DataColumn("S181ReddFruito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS181ReddFruito)
          dcS181CodFis = New DataColumn("S181CodFis", GetType(String), Nothing, MappingType.Element)
          dcS181CodFis.MaxLength = 11
          Columns.Add(dcS181CodFis)
          dcS181AmmAgev = New DataColumn("S181AmmAgev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS181AmmAgev)
          dcS181AmmUtAcc = New DataColumn("S181AmmUtAcc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS181AmmUtAcc)
          dcS181Differenza = New DataColumn("S181Differenza", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS181Differenza)
          ' S182 repeats the nine-column S180 shape.
          dcS182CodZFU = New DataColumn("S182CodZFU", GetType(String), Nothing, MappingType.Element)
          dcS182CodZFU.MaxLength = 2
          Columns.Add(dcS182CodZFU)
          dcS182PerImp = New DataColumn("S182PerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS182PerImp)
          dcS182Dip = New DataColumn("S182Dip", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS182Dip)
          dcS182ReddZFU = New DataColumn("S182ReddZFU", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS182ReddZFU)
          dcS182ReddFruito = New DataColumn("S182ReddFruito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS182ReddFruito)
          dcS182CodFis = New DataColumn("S182CodFis", GetType(String), Nothing, MappingType.Element)
          dcS182CodFis.MaxLength = 11
          Columns.Add(dcS182CodFis)
          dcS182AmmAgev = New DataColumn("S182AmmAgev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS182AmmAgev)
          dcS182AmmUtAcc = New DataColumn("S182AmmUtAcc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS182AmmUtAcc)
          dcS182Differenza = New DataColumn("S182Differenza", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS182Differenza)
          ' S183 repeats the nine-column S180 shape.
          dcS183CodZFU = New DataColumn("S183CodZFU", GetType(String), Nothing, MappingType.Element)
          dcS183CodZFU.MaxLength = 2
          Columns.Add(dcS183CodZFU)
          dcS183PerImp = New DataColumn("S183PerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS183PerImp)
          dcS183Dip = New DataColumn("S183Dip", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS183Dip)
          dcS183ReddZFU = New DataColumn("S183ReddZFU", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS183ReddZFU)
          dcS183ReddFruito = New DataColumn("S183ReddFruito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS183ReddFruito)
          dcS183CodFis = New DataColumn("S183CodFis", GetType(String), Nothing, MappingType.Element)
          dcS183CodFis.MaxLength = 11
          Columns.Add(dcS183CodFis)
          dcS183AmmAgev = New DataColumn("S183AmmAgev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS183AmmAgev)
          dcS183AmmUtAcc = New DataColumn("S183AmmUtAcc", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS183AmmUtAcc)
          dcS183Differenza = New DataColumn("S183Differenza", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS183Differenza)
          ' S184 is eight Long columns with the _Z suffix: four ReddEs values, a TotAgev total and
          ' three Perd values. None of them is computed from another.
          dcS184ReddEsRF_Z = New DataColumn("S184ReddEsRF_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184ReddEsRF_Z)
          dcS184ReddEsRG_Z = New DataColumn("S184ReddEsRG_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184ReddEsRG_Z)
          dcS184ReddEsRH_Z = New DataColumn("S184ReddEsRH_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184ReddEsRH_Z)
          dcS184ReddEsFruito_Z = New DataColumn("S184ReddEsFruito_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184ReddEsFruito_Z)
          dcS184TotAgev_Z = New DataColumn("S184TotAgev_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184TotAgev_Z)
          dcS184PerdRF_Z = New DataColumn("S184PerdRF_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184PerdRF_Z)
          dcS184PerdRG_Z = New DataColumn("S184PerdRG_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184PerdRG_Z)
          dcS184PerdRHOrd_Z = New DataColumn("S184PerdRHOrd_Z", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS184PerdRHOrd_Z)
          ' S251 to S254 are Long columns named by c-suffix. S251 has five, S252 two, S253 three
          ' and S254 two, and S254c3 to S254c5 are added only after the Sys_ columns.
          dcS251c1 = New DataColumn("S251c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS251c1)
          dcS251c2 = New DataColumn("S251c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS251c2)
          dcS251c3 = New DataColumn("S251c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS251c3)
          dcS251c4 = New DataColumn("S251c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS251c4)
          dcS251c5 = New DataColumn("S251c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS251c5)
          dcS252c1 = New DataColumn("S252c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS252c1)
          dcS252c2 = New DataColumn("S252c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS252c2)
          dcS253c1 = New DataColumn("S253c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS253c1)
          dcS253c2 = New DataColumn("S253c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS253c2)
          dcS253c3 = New DataColumn("S253c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS253c3)
          ' Filler03 is a Long column between S253c3 and S254c1 and takes an ordinal like any
          ' named column.
          dcFiller03 = New DataColumn("Filler03", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller03)
          dcS254c1 = New DataColumn("S254c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS254c1)
          dcS254c2 = New DataColumn("S254c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS254c2)
          ' S269 is a single character of text.
          dcS269 = New DataColumn("S269", GetType(String), Nothing, MappingType.Element)
          dcS269.MaxLength = 1
          Columns.Add(dcS269)
          ' Filler04 and Filler05 are Long columns. Filler06 to Filler12 that follow are seven
          ' text columns of three characters each.
          dcFiller04 = New DataColumn("Filler04", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller04)
          dcFiller05 = New DataColumn("Filler05", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller05)
          dcFiller06 = New DataColumn("Filler06", GetType(String), Nothing, MappingType.Element)
          dcFiller06.MaxLength = 3
          Columns.Add(dcFiller06)
          dcFiller07 = New DataColumn("Filler07", GetType(String), Nothing, MappingType.Element)
          dcFiller07.MaxLength = 3
          Columns.Add(dcFiller07)
          dcFiller08 = New DataColumn("Filler08", GetType(String), Nothing, MappingType.Element)
          dcFiller08.MaxLength = 3
          Columns.Add(dcFiller08)
          dcFiller09 = New DataColumn("Filler09", GetType(String), Nothing, MappingType.Element)
          dcFiller09.MaxLength = 3
          Columns.Add(dcFiller09)
          dcFiller10 = New DataColumn("Filler10", GetType(String), Nothing, MappingType.Element)
          dcFiller10.MaxLength = 3
          Columns.Add(dcFiller10)
          dcFiller11 = New DataColumn("Filler11", GetType(String), Nothing, MappingType.Element)
          dcFiller11.MaxLength = 3
          Columns.Add(dcFiller11)
          dcFiller12 = New DataColumn("Filler12", GetType(String), Nothing, MappingType.Element)
          dcFiller12.MaxLength = 3
          Columns.Add(dcFiller12)
          ' S290 has PerPrec4 down to PerPrec1 followed by PerPres. The other S29x groups drop
          ' different members: S291 and S293 start at PerPrec3, and S292 has no PerPres column.
          dcS290PerPrec4 = New DataColumn("S290PerPrec4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS290PerPrec4)
          dcS290PerPrec3 = New DataColumn("S290PerPrec3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS290PerPrec3)
          dcS290PerPrec2 = New DataColumn("S290PerPrec2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS290PerPrec2)
          dcS290PerPrec1 = New DataColumn("S290PerPrec1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS290PerPrec1)
          dcS290PerPres = New DataColumn("S290PerPres", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS290PerPres)
          ' S291 has three PerPrec columns and a PerPres column.
          dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS291PerPrec3)
          dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS291PerPrec2)
          dcS291PerPrec1 = New DataColumn("S291PerPrec1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS291PerPrec1)
          dcS291PerPres = New DataColumn("S291PerPres", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS291PerPres)
          ' S292 has PerPrec4 to PerPrec1 and no PerPres column, unlike S290.
          dcS292PerPrec4 = New DataColumn("S292PerPrec4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS292PerPrec4)
          dcS292PerPrec3 = New DataColumn("S292PerPrec3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS292PerPrec3)
          dcS292PerPrec2 = New DataColumn("S292PerPrec2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS292PerPrec2)
          dcS292PerPrec1 = New DataColumn("S292PerPrec1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS292PerPrec1)
          ' S293 has the same four-column layout as S291.
          dcS293PerPrec3 = New DataColumn("S293PerPrec3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS293PerPrec3)
          dcS293PerPrec2 = New DataColumn("S293PerPrec2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS293PerPrec2)
          dcS293PerPrec1 = New DataColumn("S293PerPrec1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS293PerPrec1)
          dcS293PerPres = New DataColumn("S293PerPres", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS293PerPres)
          ' S401 is the largest group. It starts with a three-character CodAiuto and the Short
          ' S401Quadro and S401TipoNorma. S401Obbiettivo and S401Ass_ImprUnica belong to this
          ' prefix but are added much later.
          dcS401CodAiuto = New DataColumn("S401CodAiuto", GetType(String), Nothing, MappingType.Element)
          dcS401CodAiuto.MaxLength = 3
          Columns.Add(dcS401CodAiuto)
          dcS401Quadro = New DataColumn("S401Quadro", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401Quadro)
          dcS401TipoNorma = New DataColumn("S401TipoNorma", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401TipoNorma)
          ' S401Anno, S401Numero and S401Articolo are text of 4, 5 and 5 characters, so values
          ' keep any letters or leading zeros.
          dcS401Anno = New DataColumn("S401Anno", GetType(String), Nothing, MappingType.Element)
          dcS401Anno.MaxLength = 4
          Columns.Add(dcS401Anno)
          dcS401Numero = New DataColumn("S401Numero", GetType(String), Nothing, MappingType.Element)
          dcS401Numero.MaxLength = 5
          Columns.Add(dcS401Numero)
          dcS401Articolo = New DataColumn("S401Articolo", GetType(String), Nothing, MappingType.Element)
          dcS401Articolo.MaxLength = 5
          Columns.Add(dcS401Articolo)
          ' S401Estensione and S401Comma_Est are Short, placed between the five-character text
          ' columns S401Articolo, S401Comma_Num and S401Comma_Let.
          dcS401Estensione = New DataColumn("S401Estensione", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401Estensione)
          dcS401Comma_Num = New DataColumn("S401Comma_Num", GetType(String), Nothing, MappingType.Element)
          dcS401Comma_Num.MaxLength = 5
          Columns.Add(dcS401Comma_Num)
          dcS401Comma_Est = New DataColumn("S401Comma_Est", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401Comma_Est)
          dcS401Comma_Let = New DataColumn("S401Comma_Let", GetType(String), Nothing, MappingType.Element)
          dcS401Comma_Let.MaxLength = 5
          Columns.Add(dcS401Comma_Let)
          ' S401CodCar allows 20 characters and S401CodForGiu two.
          dcS401CodCar = New DataColumn("S401CodCar", GetType(String), Nothing, MappingType.Element)
          dcS401CodCar.MaxLength = 20
          Columns.Add(dcS401CodCar)
          dcS401CodForGiu = New DataColumn("S401CodForGiu", GetType(String), Nothing, MappingType.Element)
          dcS401CodForGiu.MaxLength = 2
          Columns.Add(dcS401CodForGiu)
          ' S401DimImpresa, S401Settore and S401TipoSIEG are Short codes. S401CodAtt between them
          ' is six characters of text.
          dcS401DimImpresa = New DataColumn("S401DimImpresa", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401DimImpresa)
          dcS401CodAtt = New DataColumn("S401CodAtt", GetType(String), Nothing, MappingType.Element)
          dcS401CodAtt.MaxLength = 6
          Columns.Add(dcS401CodAtt)
          dcS401Settore = New DataColumn("S401Settore", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401Settore)
          dcS401TipoSIEG = New DataColumn("S401TipoSIEG", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401TipoSIEG)
          dcS401Importo = New DataColumn("S401Importo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS401Importo)
          ' S401DataIni and S401DataFin are eight-character text. The table does not check that
          ' DataIni comes before DataFin.
          dcS401DataIni = New DataColumn("S401DataIni", GetType(String), Nothing, MappingType.Element)
          dcS401DataIni.MaxLength = 8
          Columns.Add(dcS401DataIni)
          dcS401DataFin = New DataColumn("S401DataFin", GetType(String), Nothing, MappingType.Element)
          dcS401DataFin.MaxLength = 8
          Columns.Add(dcS401DataFin)
          ' S401CodRegProg is two characters and S401CodCom four.
          dcS401CodRegProg = New DataColumn("S401CodRegProg", GetType(String), Nothing, MappingType.Element)
          dcS401CodRegProg.MaxLength = 2
          Columns.Add(dcS401CodRegProg)
          dcS401CodCom = New DataColumn("S401CodCom", GetType(String), Nothing, MappingType.Element)
          dcS401CodCom.MaxLength = 4
          Columns.Add(dcS401CodCom)
          ' S401TipologiaCosti is a Short code, followed by the Long S401CostiAgev.
          dcS401TipologiaCosti = New DataColumn("S401TipologiaCosti", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401TipologiaCosti)
          dcS401CostiAgev = New DataColumn("S401CostiAgev", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS401CostiAgev)
          ' No precision or scale is set on this Decimal column, so it keeps whatever digits the
          ' stored Decimal value carries. 12.25 stays 12.25.
          dcS401IntAiuto = New DataColumn("S401IntAiuto", GetType(Decimal), Nothing, MappingType.Element)
          Columns.Add(dcS401IntAiuto)
          ' S401ImpAiutoSpet returns to Long, so the table does not keep it consistent with
          ' S401IntAiuto or S401CostiAgev.
          dcS401ImpAiutoSpet = New DataColumn("S401ImpAiutoSpet", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS401ImpAiutoSpet)
          ' S402ParIva1 to S402ParIva6 are six text columns of 11 characters each. Twelve
          ' characters in any of them raises ArgumentException.
          dcS402ParIva1 = New DataColumn("S402ParIva1", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva1.MaxLength = 11
          Columns.Add(dcS402ParIva1)
          dcS402ParIva2 = New DataColumn("S402ParIva2", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva2.MaxLength = 11
          Columns.Add(dcS402ParIva2)
          dcS402ParIva3 = New DataColumn("S402ParIva3", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva3.MaxLength = 11
          Columns.Add(dcS402ParIva3)
          dcS402ParIva4 = New DataColumn("S402ParIva4", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva4.MaxLength = 11
          Columns.Add(dcS402ParIva4)
          dcS402ParIva5 = New DataColumn("S402ParIva5", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva5.MaxLength = 11
          Columns.Add(dcS402ParIva5)
          dcS402ParIva6 = New DataColumn("S402ParIva6", GetType(String), Nothing, MappingType.Element)
          dcS402ParIva6.MaxLength = 11
          Columns.Add(dcS402ParIva6)
          ' S410Codice is a Short code and S410Importo a Long amount. S411 then adds three Long
          ' columns, c1 to c3.
          dcS410Codice = New DataColumn("S410Codice", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS410Codice)
          dcS410Importo = New DataColumn("S410Importo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS410Importo)
          dcS411c1 = New DataColumn("S411c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS411c1)
          dcS411c2 = New DataColumn("S411c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS411c2)
          dcS411c3 = New DataColumn("S411c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS411c3)
          ' S420 is Anno, Tipo, SpesaSost, Detrazione, NumRata and ImpRata. S421 below inserts an
          ' 11-character CodFis between SpesaSost and Detrazione, so the two groups do not share
          ' column offsets.
          dcS420Anno = New DataColumn("S420Anno", GetType(String), Nothing, MappingType.Element)
          dcS420Anno.MaxLength = 4
          Columns.Add(dcS420Anno)
          dcS420Tipo = New DataColumn("S420Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS420Tipo)
          dcS420SpesaSost = New DataColumn("S420SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS420SpesaSost)
          dcS420Detrazione = New DataColumn("S420Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS420Detrazione)
          dcS420NumRata = New DataColumn("S420NumRata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS420NumRata)
          dcS420ImpRata = New DataColumn("S420ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS420ImpRata)
          dcS421Anno = New DataColumn("S421Anno", GetType(String), Nothing, MappingType.Element)
          dcS421Anno.MaxLength = 4
          Columns.Add(dcS421Anno)
          dcS421Tipo = New DataColumn("S421Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS421Tipo)
          dcS421SpesaSost = New DataColumn("S421SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS421SpesaSost)
          ' S421CodFis has no counterpart in S420. S420Aliquota and S421Aliquota are both appended
          ' later.
          dcS421CodFis = New DataColumn("S421CodFis", GetType(String), Nothing, MappingType.Element)
          dcS421CodFis.MaxLength = 11
          Columns.Add(dcS421CodFis)
          dcS421Detrazione = New DataColumn("S421Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS421Detrazione)
          dcS421NumRata = New DataColumn("S421NumRata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS421NumRata)
          dcS421ImpRata = New DataColumn("S421ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS421ImpRata)
          ' S422 is a single Long column.
          dcS422 = New DataColumn("S422", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS422)
          ' S430 is one character of text, followed by the Long columns Filler13 and Filler14.
          dcS430 = New DataColumn("S430", GetType(String), Nothing, MappingType.Element)
          dcS430.MaxLength = 1
          Columns.Add(dcS430)
          dcFiller13 = New DataColumn("Filler13", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller13)
          dcFiller14 = New DataColumn("Filler14", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller14)
          ' S460 and S461 each hold a four-character CodTrib, a four-character Anno and a Long
          ' Importo. S462 follows as a stored Long.
          dcS460CodTrib = New DataColumn("S460CodTrib", GetType(String), Nothing, MappingType.Element)
          dcS460CodTrib.MaxLength = 4
          Columns.Add(dcS460CodTrib)
          dcS460Anno = New DataColumn("S460Anno", GetType(String), Nothing, MappingType.Element)
          dcS460Anno.MaxLength = 4
          Columns.Add(dcS460Anno)
          dcS460Importo = New DataColumn("S460Importo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS460Importo)
          dcS461CodTrib = New DataColumn("S461CodTrib", GetType(String), Nothing, MappingType.Element)
          dcS461CodTrib.MaxLength = 4
          Columns.Add(dcS461CodTrib)
          dcS461Anno = New DataColumn("S461Anno", GetType(String), Nothing, MappingType.Element)
          dcS461Anno.MaxLength = 4
          Columns.Add(dcS461Anno)
          dcS461Importo = New DataColumn("S461Importo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS461Importo)
          dcS462 = New DataColumn("S462", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS462)
          ' S470 is a Long column. S470Res and S470c3 share its prefix but are added later, after
          ' the Sys_ columns.
          dcS470 = New DataColumn("S470", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS470)
          ' Filler15 and Filler17 are Long while Filler16 between them is Short. The filler
          ' columns do not share one type.
          dcFiller15 = New DataColumn("Filler15", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller15)
          dcFiller16 = New DataColumn("Filler16", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcFiller16)
          dcFiller17 = New DataColumn("Filler17", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller17)
          ' S490 is text of up to 20 characters. Filler18 and Filler19 follow as Long columns.
          dcS490 = New DataColumn("S490", GetType(String), Nothing, MappingType.Element)
          dcS490.MaxLength = 20
          Columns.Add(dcS490)
          dcFiller18 = New DataColumn("Filler18", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller18)
          dcFiller19 = New DataColumn("Filler19", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcFiller19)
          ' The S83ADedAce group is nine Long columns, from ResPrecDic to Riversato.
          ' S83ADedAceResiduo is stored directly, not computed from the received, used or
          ' transferred amounts.
          dcS83ADedAceResPrecDic = New DataColumn("S83ADedAceResPrecDic", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceResPrecDic)
          dcS83ADedAceRicevuto = New DataColumn("S83ADedAceRicevuto", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceRicevuto)
          dcS83ADedAceAttribuito = New DataColumn("S83ADedAceAttribuito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceAttribuito)
          dcS83ADedAceCompensato = New DataColumn("S83ADedAceCompensato", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceCompensato)
          dcS83ADedAceCeduto = New DataColumn("S83ADedAceCeduto", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceCeduto)
          dcS83ADedAceRimborso = New DataColumn("S83ADedAceRimborso", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceRimborso)
          dcS83ADedAceImpBen = New DataColumn("S83ADedAceImpBen", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceImpBen)
          dcS83ADedAceResiduo = New DataColumn("S83ADedAceResiduo", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceResiduo)
          dcS83ADedAceRiversato = New DataColumn("S83ADedAceRiversato", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS83ADedAceRiversato)
          ' S401Obbiettivo (Short) and S401Ass_ImprUnica (one character) are far from the rest of
          ' the S401 group in ordinal order, so code iterating the S401 block by position misses
          ' them.
          dcS401Obbiettivo = New DataColumn("S401Obbiettivo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS401Obbiettivo)
          dcS401Ass_ImprUnica = New DataColumn("S401Ass_ImprUnica", GetType(String), Nothing, MappingType.Element)
          dcS401Ass_ImprUnica.MaxLength = 1
          Columns.Add(dcS401Ass_ImprUnica)
          ' S521 and S522 each start with Tipo, TotaleSpesa, SpesaSost, Detrazione and ImpRata.
          ' Their Anno and NumRata columns are appended near the end, so each group's columns are
          ' split into two runs.
          dcS521Tipo = New DataColumn("S521Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS521Tipo)
          dcS521TotaleSpesa = New DataColumn("S521TotaleSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS521TotaleSpesa)
          dcS521SpesaSost = New DataColumn("S521SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS521SpesaSost)
          dcS521Detrazione = New DataColumn("S521Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS521Detrazione)
          dcS521ImpRata = New DataColumn("S521ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS521ImpRata)
          ' S522 repeats the first five-column run of S521.
          dcS522Tipo = New DataColumn("S522Tipo", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS522Tipo)
          dcS522TotaleSpesa = New DataColumn("S522TotaleSpesa", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS522TotaleSpesa)
          dcS522SpesaSost = New DataColumn("S522SpesaSost", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS522SpesaSost)
          dcS522Detrazione = New DataColumn("S522Detrazione", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS522Detrazione)
          dcS522ImpRata = New DataColumn("S522ImpRata", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS522ImpRata)
          ' S523TotaleDetr is a stored total and is not summed from S521 and S522.
          dcS523TotaleDetr = New DataColumn("S523TotaleDetr", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS523TotaleDetr)
          ' S530 is a seven-column group: five Long cost columns, a 16-character CodFisForn and a
          ' one-character Comma10b. S531 and S532 repeat it.
          dcS530Beni = New DataColumn("S530Beni", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS530Beni)
          dcS530Personale = New DataColumn("S530Personale", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS530Personale)
          dcS530Ammortamenti = New DataColumn("S530Ammortamenti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS530Ammortamenti)
          dcS530AltriCosti = New DataColumn("S530AltriCosti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS530AltriCosti)
          dcS530CostiExtra = New DataColumn("S530CostiExtra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS530CostiExtra)
          dcS530CodFisForn = New DataColumn("S530CodFisForn", GetType(String), Nothing, MappingType.Element)
          dcS530CodFisForn.MaxLength = 16
          Columns.Add(dcS530CodFisForn)
          dcS530Comma10b = New DataColumn("S530Comma10b", GetType(String), Nothing, MappingType.Element)
          dcS530Comma10b.MaxLength = 1
          Columns.Add(dcS530Comma10b)
          ' S531 repeats the seven-column S530 shape.
          dcS531Beni = New DataColumn("S531Beni", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS531Beni)
          dcS531Personale = New DataColumn("S531Personale", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS531Personale)
          dcS531Ammortamenti = New DataColumn("S531Ammortamenti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS531Ammortamenti)
          dcS531AltriCosti = New DataColumn("S531AltriCosti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS531AltriCosti)
          dcS531CostiExtra = New DataColumn("S531CostiExtra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS531CostiExtra)
          dcS531CodFisForn = New DataColumn("S531CodFisForn", GetType(String), Nothing, MappingType.Element)
          dcS531CodFisForn.MaxLength = 16
          Columns.Add(dcS531CodFisForn)
          dcS531Comma10b = New DataColumn("S531Comma10b", GetType(String), Nothing, MappingType.Element)
          dcS531Comma10b.MaxLength = 1
          Columns.Add(dcS531Comma10b)
          ' S532 repeats the seven-column S530 shape.
          dcS532Beni = New DataColumn("S532Beni", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS532Beni)
          dcS532Personale = New DataColumn("S532Personale", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS532Personale)
          dcS532Ammortamenti = New DataColumn("S532Ammortamenti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS532Ammortamenti)
          dcS532AltriCosti = New DataColumn("S532AltriCosti", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS532AltriCosti)
          dcS532CostiExtra = New DataColumn("S532CostiExtra", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS532CostiExtra)
          dcS532CodFisForn = New DataColumn("S532CodFisForn", GetType(String), Nothing, MappingType.Element)
          dcS532CodFisForn.MaxLength = 16
          Columns.Add(dcS532CodFisForn)
          dcS532Comma10b = New DataColumn("S532Comma10b", GetType(String), Nothing, MappingType.Element)
          dcS532Comma10b.MaxLength = 1
          Columns.Add(dcS532Comma10b)
          ' Sys_Identity is a 32-bit Integer, while most amounts in the table are Long. It is the
          ' first of the three Sys_ columns and is not part of the key constraint.
          dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
          ' Sys_Identity is the only column whose AllowDBNull this method sets to False. A row
          ' left without a value is still valid, because AutoIncrement fills the value in.
          dcSys_Identity.AllowDBNull = False
          ' With seed 1 and step 1, the first three rows added and left without a value receive 1,
          ' 2 and 3.
          dcSys_Identity.AutoIncrement = True
          dcSys_Identity.AutoIncrementSeed = 1
          dcSys_Identity.AutoIncrementStep = 1
          Columns.Add(dcSys_Identity)
          ' Sys_ProcessId is a nullable Integer as declared, but it is one of the five columns of
          ' the primary-key constraint added at the end.
          dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, MappingType.Element)
          Columns.Add(dcSys_ProcessId)
          ' Sys_UserNumber, like Sys_ProcessId, is an Integer in the key constraint. Two rows with
          ' the same three key strings and the same Sys_ProcessId are kept apart only by this
          ' value.
          dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, MappingType.Element)
          Columns.Add(dcSys_UserNumber)
          ' Every column from here on is added after the Sys_ columns, even when its prefix, such
          ' as S9, S84 or S254, matches columns added much earlier. Their ordinals therefore come
          ' after Sys_UserNumber.
          dcS9MisuraLim = New DataColumn("S9MisuraLim", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS9MisuraLim)
          dcS9MisuraPiena = New DataColumn("S9MisuraPiena", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS9MisuraPiena)
          ' S84Tuir84 is one character. S84RecACEInn (Long) and S84CodFis_c9 (16 characters)
          ' extend the S84 columns at positions far from S84CodFis.
          dcS84Tuir84 = New DataColumn("S84Tuir84", GetType(String), Nothing, MappingType.Element)
          dcS84Tuir84.MaxLength = 1
          Columns.Add(dcS84Tuir84)
          dcS84RecACEInn = New DataColumn("S84RecACEInn", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS84RecACEInn)
          dcS84CodFis_c9 = New DataColumn("S84CodFis_c9", GetType(String), Nothing, MappingType.Element)
          dcS84CodFis_c9.MaxLength = 16
          Columns.Add(dcS84CodFis_c9)
          dcS85Tuir85 = New DataColumn("S85Tuir85", GetType(String), Nothing, MappingType.Element)
          dcS85Tuir85.MaxLength = 1
          Columns.Add(dcS85Tuir85)
          dcS85AceInno = New DataColumn("S85AceInno", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS85AceInno)
          ' S254c3 to S254c5 continue S254c1 and S254c2 from much earlier. S255 with six columns
          ' and S256 with five follow as Long columns.
          dcS254c3 = New DataColumn("S254c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS254c3)
          dcS254c4 = New DataColumn("S254c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS254c4)
          dcS254c5 = New DataColumn("S254c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS254c5)
          dcS255c1 = New DataColumn("S255c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c1)
          dcS255c2 = New DataColumn("S255c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c2)
          dcS255c3 = New DataColumn("S255c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c3)
          dcS255c4 = New DataColumn("S255c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c4)
          dcS255c5 = New DataColumn("S255c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c5)
          dcS255c6 = New DataColumn("S255c6", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS255c6)
          dcS256c1 = New DataColumn("S256c1", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS256c1)
          dcS256c2 = New DataColumn("S256c2", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS256c2)
          dcS256c3 = New DataColumn("S256c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS256c3)
          dcS256c4 = New DataColumn("S256c4", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS256c4)
          dcS256c5 = New DataColumn("S256c5", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS256c5)
          ' S420Aliquota and S421Aliquota are Short columns added apart from their groups, one
          ' each for S420 and S421.
          dcS420Aliquota = New DataColumn("S420Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS420Aliquota)
          dcS421Aliquota = New DataColumn("S421Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS421Aliquota)
          ' S470Res is another S470 column placed far from S470, and S480 is a single Long.
          dcS470Res = New DataColumn("S470Res", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS470Res)
          dcS480 = New DataColumn("S480", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS480)
          ' S491 and S492 each hold a two-character CodZES, a Short NumPerImp and a Long Reddito.
          ' S493Totale and S493Reddito follow as stored Longs, not computed from S491 and S492.
          dcS491CodZES = New DataColumn("S491CodZES", GetType(String), Nothing, MappingType.Element)
          dcS491CodZES.MaxLength = 2
          Columns.Add(dcS491CodZES)
          dcS491NumPerImp = New DataColumn("S491NumPerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS491NumPerImp)
          dcS491Reddito = New DataColumn("S491Reddito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS491Reddito)
          dcS492CodZES = New DataColumn("S492CodZES", GetType(String), Nothing, MappingType.Element)
          dcS492CodZES.MaxLength = 2
          Columns.Add(dcS492CodZES)
          dcS492NumPerImp = New DataColumn("S492NumPerImp", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS492NumPerImp)
          dcS492Reddito = New DataColumn("S492Reddito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS492Reddito)
          dcS493Totale = New DataColumn("S493Totale", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS493Totale)
          dcS493Reddito = New DataColumn("S493Reddito", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS493Reddito)
          ' S509Aliquota to S512Aliquota are four Short columns. Only S509 to S512 get one, so the
          ' S500 to S508 groups have no Aliquota column.
          dcS509Aliquota = New DataColumn("S509Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS509Aliquota)
          dcS510Aliquota = New DataColumn("S510Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS510Aliquota)
          dcS511Aliquota = New DataColumn("S511Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS511Aliquota)
          dcS512Aliquota = New DataColumn("S512Aliquota", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS512Aliquota)
          ' S470c3 is a third S470 column, also added after the Sys_ columns.
          dcS470c3 = New DataColumn("S470c3", GetType(Long), Nothing, MappingType.Element)
          Columns.Add(dcS470c3)
          ' S521Anno (four characters) and S521NumRata (Short) complete S521. S522Anno and
          ' S522NumRata do the same for S522.
          dcS521Anno = New DataColumn("S521Anno", GetType(String), Nothing, MappingType.Element)
          dcS521Anno.MaxLength = 4
          Columns.Add(dcS521Anno)
          dcS521NumRata = New DataColumn("S521NumRata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS521NumRata)
          dcS522Anno = New DataColumn("S522Anno", GetType(String), Nothing, MappingType.Element)
          dcS522Anno.MaxLength = 4
          Columns.Add(dcS522Anno)
          dcS522NumRata = New DataColumn("S522NumRata", GetType(Short), Nothing, MappingType.Element)
          Columns.Add(dcS522NumRata)
          ' S1Art119 is the last column added, so it has the highest ordinal. It is not next to
          ' S1_Quadro, which sits at ordinal 4.
          dcS1Art119 = New DataColumn("S1Art119", GetType(String), Nothing, MappingType.Element)
          dcS1Art119.MaxLength = 1
          Columns.Add(dcS1Art119)
          ' The constraint is added only after all columns, because its five columns must already
          ' belong to this table's Columns. The True argument makes it the table's primary key,
          ' covering the three "PK"-tagged strings plus Sys_ProcessId and Sys_UserNumber. With the
          ' key "P1", "C1", "M1", 7, 3 already present, adding a second such row throws a
          ' ConstraintException while constraints are enforced. Changing Sys_UserNumber to 4
          ' allows it. The name Uqc760_178 must be unique among the table's constraints.
          Constraints.Add(New UniqueConstraint("Uqc760_178", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
      End Sub

#End Region

   End Class

End Class
