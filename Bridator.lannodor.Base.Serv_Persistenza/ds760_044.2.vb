Partial Public Class ds760_044

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ''' <summary>
        ''' This builds the schema once per table instance. Columns are appended, so ordinal
        ''' positions and ItemArray order follow the order of the Add calls. Inserting a column
        ''' in the middle shifts every later ordinal. Running this a second time on the same
        ''' table fails at the first column, because the name FLAG already exists.
        ''' </summary>
        Private Sub InitClass()

            ' A new row holds DBNull in every column here, not zero or an empty string. The
            ' exceptions are Sys_Identity, which is generated, and the columns forced non-null
            ' at the end. MaxLength is enforced on string columns: assigning a longer value
            ' throws ArgumentException instead of truncating, for example a two-character
            ' value in FLAG. MappingType.Element makes WriteXml emit each column as a child
            ' element named after the column, so renaming a column changes the XML written and
            ' the XML ReadXml expects.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength can be set only on String columns. Setting it on any of the Int16, Int64,
            ' Decimal or Integer columns below throws ArgumentException, which is why only the
            ' string columns carry a length here. It is set before Columns.Add, so the limit
            ' applies from the first row onward. DBNull is never measured, so a new row passes the
            ' length check on every column until a value is written into it.
            dcFLAG.MaxLength = 1
            ' Columns.Add attaches the same object the dcFLAG field holds, so a later change made
            ' through the field, such as a different MaxLength, is seen by the table at once. A
            ' DataColumn can belong to only one table. Adding dcFLAG to a second table throws
            ' ArgumentException instead of copying the column.
            Columns.Add(dcFLAG)

            ' DatVar (six characters) and OraVar (four characters) are strings, not DateTime,
            ' so assigning them checks only the length and never validates a date or time.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The six-character limit counts characters of any kind. With the rule as set here,
            ' "12345" and "ABCDEF" are both accepted and "1234567" is rejected. Code that reads
            ' DatVar and expects a particular layout must check that layout itself after reading
            ' it.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            ' OraVar comes directly after DatVar, but they are two separate values. No constraint
            ' or expression in this method combines them, so a row can carry one and leave the
            ' other DBNull.
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit has the same one-character rule as FLAG but is an independent column.
            ' Nothing in this method ties the two, so setting one leaves the other as it was.
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' ChiavePadre holds at most four characters and ChiaveCustom at most three. Longer
            ' values are rejected on assignment. Because both are strings, values that differ
            ' only in leading zeros or padding count as different keys. Key comparison follows
            ' the table's CaseSensitive setting.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because ChiavePadre is a key column, both of its checks matter, and they run at
            ' different moments. The length limit is checked on assignment, before the row is
            ' added. The unique key is checked when the row is added. A five-character value
            ' therefore fails at the assignment, not at Rows.Add, and a duplicate key of the right
            ' length fails only at Rows.Add.
            dcChiavePadre.MaxLength = 4
            ' DataTable enforces nothing from the PK extended property; it only marks the
            ' column for code that reads ExtendedProperties. Uniqueness comes from the
            ' constraint at the end of this method. That key also includes Sys_NumArc, which
            ' carries no PK mark, so code that collects key columns from this mark finds two
            ' columns, not three.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The mark is stored as a boxed Boolean, so code that tests it should read it as a
            ' Boolean value and not as text. Adding a second "PK" entry to the same column's
            ' ExtendedProperties throws ArgumentException, because the key already exists in the
            ' collection. ADO.NET also writes extended properties into the schema produced by
            ' WriteXmlSchema, so the mark travels with a saved schema.
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is added directly after ChiavePadre, so the two key values sit side by
            ' side in ItemArray. Sys_NumArc, the third key column, is added near the end of the
            ' table. Code that reads the key by position needs three separate indexes, not one
            ' contiguous range.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom gets the same PK mark but a shorter limit, so it rejects values that
            ' ChiavePadre accepts. For example, "ABCD" fits ChiavePadre but throws when assigned
            ' here.
            Columns.Add(dcChiaveCustom)

            ' Int16 columns accept -32768 to 32767, and a larger value fails on assignment.
            ' Flag columns are typed in two ways. RicArt85_FlagDed, RicArt145_FlagDed,
            ' FlagDedArt95c4, FlagDedArt66c5, FlagDedRegione, FlagUlterioreDed,
            ' FlagIrapVirtuale10, FlagIrapPersDip and ErogLib_c2_Flag are Int16. FLAG,
            ' FlagEdit, ForzaQuadro, QuadroChiuso, InsusRimanenze and FlagPerdPiena are
            ' one-character strings. A comparison must use the column's own type.
            dcProvenienza = New DataColumn("Provenienza", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' An Int16 column converts what it is given. The String "12" is stored as 12, while
            ' "12.5", "x" or 40000 make the assignment throw an ArgumentException that names the
            ' column and the expected type. Provenienza is the first numeric column added; FLAG,
            ' DatVar, OraVar, FlagEdit, ChiavePadre and ChiaveCustom before it are all strings.
            Columns.Add(dcProvenienza)

            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ForzaQuadro and QuadroChiuso follow FLAG's one-character rule. No check in this
            ' method relates them to each other or to Calc_G, the Int16 column that follows them,
            ' so any combination of values is accepted.
            dcForzaQuadro.MaxLength = 1
            Columns.Add(dcForzaQuadro)

            dcQuadroChiuso = New DataColumn("QuadroChiuso", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQuadroChiuso.MaxLength = 1
            Columns.Add(dcQuadroChiuso)

            dcCalc_G = New DataColumn("Calc_G", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_G)

            dcG1Codif = New DataColumn("G1Codif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcG1Codif.MaxLength = 6
            Columns.Add(dcG1Codif)

            ' Length limits vary widely in this block: G1DesAt takes 46 characters, IndAt 30,
            ' ComAt 28, G1Codif 6, CapAt 5, CodCom 4 and ProAt 2. Each column is checked on its
            ' own. A single input that feeds several of them needs a limit for each column, not
            ' one shared limit.
            dcG1DesAt = New DataColumn("G1DesAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcG1DesAt.MaxLength = 46
            Columns.Add(dcG1DesAt)

            dcCausaEsclStudi = New DataColumn("CausaEsclStudi", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCausaEsclStudi)

            dcIndAt = New DataColumn("IndAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndAt.MaxLength = 30
            Columns.Add(dcIndAt)

            dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Columns.Add(dcCodCom)

            dcComAt = New DataColumn("ComAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComAt.MaxLength = 28
            Columns.Add(dcComAt)

            dcCapAt = New DataColumn("CapAt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CapAt is a five-character string, so leading zeros are kept. A value written as
            ' "00123" is stored and read back as "00123". A numeric column would have stored 123.
            dcCapAt.MaxLength = 5
            Columns.Add(dcCapAt)

            dcProAt = New DataColumn("ProAt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProAt.MaxLength = 2
            ' ProAt allows at most two characters, and a one-character value passes as well.
            ' MaxLength sets only an upper bound, and no minimum length is checked anywhere in
            ' this method.
            Columns.Add(dcProAt)

            ' Int64 amount columns hold whole numbers only. Assigning a value outside the
            ' Int64 range fails instead of wrapping.
            dcMaggIVATot = New DataColumn("MaggIVATot", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' MaggIVATot is the first Int64 amount. Reading any amount while it is still DBNull
            ' needs an IsNull test first: on a fresh row, CLng(row("MaggIVATot")) throws
            ' InvalidCastException, because DBNull does not convert to a number. A sum over
            ' several amounts that skips the test fails at the first column that was never set.
            Columns.Add(dcMaggIVATot)

            dcMaggIVAPar = New DataColumn("MaggIVAPar", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMaggIVAPar)

            dcRicaviAggio = New DataColumn("RicaviAggio", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicaviAggio)

            dcRicArt85_FlagDed = New DataColumn("RicArt85_FlagDed", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' RicArt85_FlagDed is an Int16 column inside a run of Int64 amounts. A loop that
            ' writes a value into each column of this range succeeds at the flag only while the
            ' value fits Int16. Writing 40000 throws at the flag, while the amounts on either side
            ' accept it.
            Columns.Add(dcRicArt85_FlagDed)

            dcRicArt85_c1 = New DataColumn("RicArt85_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicArt85_c1)

            dcRicArt85_DedForf = New DataColumn("RicArt85_DedForf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicArt85_DedForf)

            dcRicAttSin_Forf = New DataColumn("RicAttSin_Forf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicAttSin_Forf)

            dcRicAltreAtt_Forf = New DataColumn("RicAltreAtt_Forf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicAltreAtt_Forf)

            dcRicFontiRinno_Forf = New DataColumn("RicFontiRinno_Forf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicFontiRinno_Forf)

            dcRicEno_Oleo = New DataColumn("RicEno_Oleo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicEno_Oleo)

            dcRicArt85_c2 = New DataColumn("RicArt85_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' RicArt85_c2 is not next to RicArt85_c1. Five columns, RicArt85_DedForf through
            ' RicEno_Oleo, lie between them, so c2 is six positions after c1. Looking for the
            ' partner of a _c1 column by adding one to its ordinal picks up RicArt85_DedForf
            ' instead.
            Columns.Add(dcRicArt85_c2)

            dcAltriRicavi = New DataColumn("AltriRicavi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriRicavi)

            dcPlusvCessPartecip = New DataColumn("PlusvCessPartecip", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvCessPartecip)

            dcAltriRicArt85c1 = New DataColumn("AltriRicArt85c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' AltriRicArt85c1 has no underscore before c1, unlike RicArt85_c1, and this table has
            ' no AltriRicArt85c2. Names built by adding "_c1" or "_c2" to a shared stem never
            ' reach this column.
            Columns.Add(dcAltriRicArt85c1)

            dcRicArt145_FlagDed = New DataColumn("RicArt145_FlagDed", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicArt145_FlagDed)

            dcRicArt145 = New DataColumn("RicArt145", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' RicArt145 follows its Int16 flag RicArt145_FlagDed directly, as RicArt85_c1 follows
            ' RicArt85_FlagDed. Unlike RicArt85, it has no _c1 or _c2 suffix and no second part.
            Columns.Add(dcRicArt145)

            dcRicAltro = New DataColumn("RicAltro", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicAltro)

            dcAdegParStudi = New DataColumn("AdegParStudi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAdegParStudi)

            dcRicNoAnnotati = New DataColumn("RicNoAnnotati", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicNoAnnotati)

            dcPlusvAut_daAltA_c1 = New DataColumn("PlusvAut_daAltA_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvAut_daAltA_c1)

            dcPlusvAut_daAltA_c2 = New DataColumn("PlusvAut_daAltA_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvAut_daAltA_c2)

            dcPlusvNoRateizz_c1 = New DataColumn("PlusvNoRateizz_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvNoRateizz_c1)

            dcPlusvRamoAz_c1 = New DataColumn("PlusvRamoAz_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' The _c1 and _c2 columns in this run do not alternate evenly. PlusvAut_daAltA_c1 and
            ' _c2 are adjacent, but PlusvRamoAz_c1 sits between PlusvNoRateizz_c1 and
            ' PlusvNoRateizz_c2, and PlusvRamoAz has no _c2 column. Pairing by ordinal therefore
            ' mismatches the PlusvNoRateizz columns, so pairs must be found by name.
            Columns.Add(dcPlusvRamoAz_c1)

            dcPlusvNoRateizz_c2 = New DataColumn("PlusvNoRateizz_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvNoRateizz_c2)

            dcPlusvAut_c1 = New DataColumn("PlusvAut_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvAut_c1)

            dcPlusvAut_c2 = New DataColumn("PlusvAut_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvAut_c2)

            dcContrAut_daAltA = New DataColumn("ContrAut_daAltA", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' The three Contr columns carry no _c1 or _c2 suffix, although the Plusv columns just
            ' before them do. ContrRat_c1 and QuotaContr_c2, much later in the table, are separate
            ' columns with their own names and do not complete this group.
            Columns.Add(dcContrAut_daAltA)

            dcContrNoRateizz = New DataColumn("ContrNoRateizz", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrNoRateizz)

            dcContrAut = New DataColumn("ContrAut", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrAut)

            dcTerreni = New DataColumn("Terreni", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' Terreni and Fabbricati close the run of amounts before the VarAum block. Like every
            ' amount here, they start as DBNull and have no default value. WriteXml omits DBNull
            ' values, so a row that never sets them is written with no element for them rather
            ' than with 0.
            Columns.Add(dcTerreni)

            dcFabbricati = New DataColumn("Fabbricati", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFabbricati)

            ' The VarAumCodNN columns hold two-character codes, and their numbers are not
            ' contiguous (01, 02, 03, 04, 06, 08 ... 26, 99). Not every code has a VarAumValNN
            ' column. After codes 03, 08, 09, 10, 11 and 99, the next column added is
            ' AlloggiSociali, UtiliSoggEstero, RedditoDaTrust, RecRetiImprese,
            ' PlusvResidenzaEstero and AltriCompPosDivSucc respectively. Building value column
            ' names from the code number therefore finds no column for those six.
            dcVarAumCod01 = New DataColumn("VarAumCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Across the whole VarAum block, each two-character code column is followed by exactly
            ' one Int64 column, whatever that column is called. The block has twenty code columns
            ' and twenty value columns: fourteen named VarAumValNN and six with other names. The
            ' value for a code is always one position after the code, even where the value's name
            ' does not match.
            dcVarAumCod01.MaxLength = 2
            Columns.Add(dcVarAumCod01)

            dcVarAumVal01 = New DataColumn("VarAumVal01", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' The NN in a column name and the code stored in that column are independent. Nothing
            ' in this method makes VarAumCod01 contain "01", so any string of up to two
            ' characters, letters included, is accepted in any of these code columns.
            Columns.Add(dcVarAumVal01)

            dcVarAumCod02 = New DataColumn("VarAumCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod02.MaxLength = 2
            Columns.Add(dcVarAumCod02)

            dcVarAumVal02 = New DataColumn("VarAumVal02", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal02)

            dcVarAumCod03 = New DataColumn("VarAumCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod03.MaxLength = 2
            Columns.Add(dcVarAumCod03)

            dcAlloggiSociali = New DataColumn("AlloggiSociali", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAlloggiSociali)

            dcVarAumCod04 = New DataColumn("VarAumCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod04.MaxLength = 2
            Columns.Add(dcVarAumCod04)

            dcVarAumVal04 = New DataColumn("VarAumVal04", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal04)

            dcVarAumCod06 = New DataColumn("VarAumCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod06.MaxLength = 2
            Columns.Add(dcVarAumCod06)

            dcVarAumVal06 = New DataColumn("VarAumVal06", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal06)

            dcVarAumCod08 = New DataColumn("VarAumCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod08.MaxLength = 2
            Columns.Add(dcVarAumCod08)

            dcUtiliSoggEstero = New DataColumn("UtiliSoggEstero", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiliSoggEstero)

            dcVarAumCod09 = New DataColumn("VarAumCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod09.MaxLength = 2
            Columns.Add(dcVarAumCod09)

            dcRedditoDaTrust = New DataColumn("RedditoDaTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedditoDaTrust)

            dcVarAumCod10 = New DataColumn("VarAumCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod10.MaxLength = 2
            Columns.Add(dcVarAumCod10)

            dcRecRetiImprese = New DataColumn("RecRetiImprese", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRecRetiImprese)

            dcVarAumCod11 = New DataColumn("VarAumCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod11.MaxLength = 2
            Columns.Add(dcVarAumCod11)

            dcPlusvResidenzaEstero = New DataColumn("PlusvResidenzaEstero", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvResidenzaEstero)

            dcVarAumCod12 = New DataColumn("VarAumCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod12.MaxLength = 2
            Columns.Add(dcVarAumCod12)

            dcVarAumVal12 = New DataColumn("VarAumVal12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal12)

            dcVarAumCod13 = New DataColumn("VarAumCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod13.MaxLength = 2
            Columns.Add(dcVarAumCod13)

            dcVarAumVal13 = New DataColumn("VarAumVal13", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal13)

            dcVarAumCod15 = New DataColumn("VarAumCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod15.MaxLength = 2
            Columns.Add(dcVarAumCod15)

            dcVarAumVal15 = New DataColumn("VarAumVal15", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal15)

            dcVarAumCod16 = New DataColumn("VarAumCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod16.MaxLength = 2
            Columns.Add(dcVarAumCod16)

            dcVarAumVal16 = New DataColumn("VarAumVal16", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal16)

            dcVarAumCod20 = New DataColumn("VarAumCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod20.MaxLength = 2
            Columns.Add(dcVarAumCod20)

            dcVarAumVal20 = New DataColumn("VarAumVal20", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal20)

            dcVarAumCod21 = New DataColumn("VarAumCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod21.MaxLength = 2
            Columns.Add(dcVarAumCod21)

            dcVarAumVal21 = New DataColumn("VarAumVal21", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal21)

            dcVarAumCod22 = New DataColumn("VarAumCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod22.MaxLength = 2
            Columns.Add(dcVarAumCod22)

            dcVarAumVal22 = New DataColumn("VarAumVal22", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal22)

            dcVarAumCod23 = New DataColumn("VarAumCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod23.MaxLength = 2
            Columns.Add(dcVarAumCod23)

            dcVarAumVal23 = New DataColumn("VarAumVal23", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal23)

            dcVarAumCod25 = New DataColumn("VarAumCod25", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod25.MaxLength = 2
            Columns.Add(dcVarAumCod25)

            dcVarAumVal25 = New DataColumn("VarAumVal25", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal25)

            dcVarAumCod26 = New DataColumn("VarAumCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod26.MaxLength = 2
            Columns.Add(dcVarAumCod26)

            dcVarAumVal26 = New DataColumn("VarAumVal26", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarAumVal26)

            dcVarAumCod99 = New DataColumn("VarAumCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod99.MaxLength = 2
            Columns.Add(dcVarAumCod99)

            ' AltriCompPosDivSucc takes the value slot after VarAumCod99. Its counterpart by name,
            ' AltriCompNegDivSucc, is added before the VarDim block, and VarDimCod99 has its own
            ' VarDimVal99. Code that processes the two blocks in parallel cannot assume they share
            ' a layout.
            dcAltriCompPosDivSucc = New DataColumn("AltriCompPosDivSucc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriCompPosDivSucc)

            ' Every column here is created with Nothing as bridator expression, so no total is
            ' computed by the table. TotAltriCompPos, TotCompPos, TotEsistIniziali,
            ' TotSpeseLavDip, TotCompNeg, TotRitenute and the other totals hold only what is
            ' written into them. They stay DBNull until something assigns them.
            dcTotAltriCompPos = New DataColumn("TotAltriCompPos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAltriCompPos)

            dcTotCompPos = New DataColumn("TotCompPos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' TotCompPos follows TotAltriCompPos directly, and both are plain stored Int64 values.
            ' Code that needs the two to agree with the pairs above must write both of them
            ' explicitly whenever a pair changes.
            Columns.Add(dcTotCompPos)

            dcEsistInizialiArt92 = New DataColumn("EsistInizialiArt92", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEsistInizialiArt92)

            dcEsistInizialiArt93 = New DataColumn("EsistInizialiArt93", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEsistInizialiArt93)

            dcEsistInizialiArt94 = New DataColumn("EsistInizialiArt94", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEsistInizialiArt94)

            dcTotEsistIniziali = New DataColumn("TotEsistIniziali", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' EsistInizialiArt92, Art93 and Art94 come directly before TotEsistIniziali. The
            ' RimFinaliArt92 to Art94 columns later in the table are followed by RimFinAggi, and
            ' the table has no column named TotRimFinali. Code that mirrors the two groups by name
            ' finds no total on the RimFinali side.
            Columns.Add(dcTotEsistIniziali)

            dcCostiMatPrime = New DataColumn("CostiMatPrime", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiMatPrime)

            dcCostiAggFisso = New DataColumn("CostiAggFisso", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiAggFisso)

            dcCostiAggDistr = New DataColumn("CostiAggDistr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiAggDistr)

            dcCostiDistr = New DataColumn("CostiDistr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiDistr)

            dcCompAmmArt95c5 = New DataColumn("CompAmmArt95c5", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompAmmArt95c5)

            dcCompNoSoci = New DataColumn("CompNoSoci", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompNoSoci)

            dcCompProf = New DataColumn("CompProf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' CompProf, CompCoCoCo and AltreSpeseLavDip have similar columns a few places below
            ' (G15DiCuiProf, G15CoCoCo and G15SpeLavDip) and another, AltreSpLavDip, near the end
            ' of the table. All are independent stored values, and the table copies nothing
            ' between them.
            Columns.Add(dcCompProf)

            dcCompCoCoCo = New DataColumn("CompCoCoCo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompCoCoCo)

            dcAltreSpeseLavDip = New DataColumn("AltreSpeseLavDip", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltreSpeseLavDip)

            ' NumGGIta, NumGGEst, NumGGComAut, NumGGItaAut, NumAutoMoto, NumModUtiliEst and
            ' NumModAccCeduto are Int16 counts and share the -32768 to 32767 limit.
            dcNumGGIta = New DataColumn("NumGGIta", GetType(Int16), Nothing, System.Data.MappingType.Element)
            ' NumGGIta and NumGGEst are adjacent. The related counts NumGGComAut and NumGGItaAut
            ' are added much later, and FlagDedArt66c5 and DedForfAut sit between those two. Code
            ' that treats the four counts as one group has to look each one up by name.
            Columns.Add(dcNumGGIta)

            dcNumGGEst = New DataColumn("NumGGEst", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumGGEst)

            dcSpeTrasCorr = New DataColumn("SpeTrasCorr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeTrasCorr)

            ' FlagDedArt95c4 is an Int16 placed between SpeTrasCorr and DedComplessiva. No
            ' constraint limits it to 0 and 1, so any Int16 value is stored, and a test for set or
            ' unset must decide how to treat other values.
            dcFlagDedArt95c4 = New DataColumn("FlagDedArt95c4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagDedArt95c4)

            dcDedComplessiva = New DataColumn("DedComplessiva", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDedComplessiva)

            dcG15SpeLavDip = New DataColumn("G15SpeLavDip", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG15SpeLavDip)

            dcG15DiCuiProf = New DataColumn("G15DiCuiProf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG15DiCuiProf)

            dcG15CoCoCo = New DataColumn("G15CoCoCo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG15CoCoCo)

            dcTotSpeseLavDip = New DataColumn("TotSpeseLavDip", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotSpeseLavDip)

            dcUtiliAssociati = New DataColumn("UtiliAssociati", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiliAssociati)

            dcQuoteAmmortamento = New DataColumn("QuoteAmmortamento", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuoteAmmortamento)

            dcAmmBeniMobili = New DataColumn("AmmBeniMobili", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmBeniMobili)

            dcBeniNoSupEuro516 = New DataColumn("BeniNoSupEuro516", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBeniNoSupEuro516)

            dcCanoniLocFinanziaria = New DataColumn("CanoniLocFinanziaria", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCanoniLocFinanziaria)

            dcDedForfRicaviG2 = New DataColumn("DedForfRicaviG2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' DedForfRicaviG2 and DedForfRicaviG4 are followed by TotDedForfRicavi, and the table
            ' has no G3 column. A loop over G2 to G4 must skip 3. RicArt85_DedForf, added earlier,
            ' is a separate column and not part of this group.
            Columns.Add(dcDedForfRicaviG2)

            dcDedForfRicaviG4 = New DataColumn("DedForfRicaviG4", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDedForfRicaviG4)

            dcTotDedForfRicavi = New DataColumn("TotDedForfRicavi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotDedForfRicavi)

            dcCostiGodiTerzi = New DataColumn("CostiGodiTerzi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' CostiGodiTerzi differs by only a few letters from CostiGodBeniTerzi, which is added
            ' near the end of the table. They are two columns with separate values. Columns(name)
            ' returns Nothing for a name that matches no column, so a misspelt lookup yields
            ' Nothing rather than the neighbouring column.
            Columns.Add(dcCostiGodiTerzi)

            dcCanoniImmobili = New DataColumn("CanoniImmobili", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCanoniImmobili)

            dcBeniLocNoFin = New DataColumn("BeniLocNoFin", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBeniLocNoFin)

            dcMinusvOrd = New DataColumn("MinusvOrd", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMinusvOrd)

            dcMinusvCessPart = New DataColumn("MinusvCessPart", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' MinusvCessPart ends in Part, while PlusvCessPartecip earlier ends in Partecip.
            ' Swapping Plusv and Minusv in either name gives a name that matches no column.
            Columns.Add(dcMinusvCessPart)

            dcSpesePiuEs = New DataColumn("SpesePiuEs", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpesePiuEs)

            dcAltreSpPiuEsDed = New DataColumn("AltreSpPiuEsDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltreSpPiuEsDed)

            dcSpeRappDed100 = New DataColumn("SpeRappDed100", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeRappDed100)

            dcSpeDedParziale = New DataColumn("SpeDedParziale", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeDedParziale)

            dcSpeDedParziale75 = New DataColumn("SpeDedParziale75", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' SpeDedParziale75 is a separate column from SpeDedParziale. A prefix search for
            ' SpeDedParziale matches both columns, so lookups that should find only the first must
            ' use the exact name.
            Columns.Add(dcSpeDedParziale75)

            dcRicGestCaratt = New DataColumn("RicGestCaratt", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicGestCaratt)

            dcRapprLimDed = New DataColumn("RapprLimDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRapprLimDed)

            ' SpeseNewCostDed is separate from the four SpNewCost columns near the end of the
            ' table: SpNewCostEsPrec, SpNewCostEsCorr, SpNewCostImpDed and SpNewCostResiduo. No
            ' expression in this table copies a value from one into another.
            dcSpeseNewCostDed = New DataColumn("SpeseNewCostDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeseNewCostDed)

            dcSpeAlb = New DataColumn("SpeAlb", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeAlb)

            dcSpeAlbDed = New DataColumn("SpeAlbDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeAlbDed)

            dcSpBeniUsoProm = New DataColumn("SpBeniUsoProm", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpBeniUsoProm)

            dcAltreSpDedRicavi = New DataColumn("AltreSpDedRicavi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltreSpDedRicavi)

            dcSpManutComp = New DataColumn("SpManutComp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpManutComp)

            dcSpManutDedEs = New DataColumn("SpManutDedEs", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpManutDedEs)

            dcNumGGComAut = New DataColumn("NumGGComAut", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumGGComAut)

            dcFlagDedArt66c5 = New DataColumn("FlagDedArt66c5", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagDedArt66c5)

            dcDedForfAut = New DataColumn("DedForfAut", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDedForfAut)

            dcNumGGItaAut = New DataColumn("NumGGItaAut", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumGGItaAut)

            dcFlagDedRegione = New DataColumn("FlagDedRegione", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagDedRegione)

            dcDedAutoRegione = New DataColumn("DedAutoRegione", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' FlagDedRegione and DedAutoRegione are adjacent, Int16 then Int64. FlagUlterioreDed
            ' and UlterioreDed below, and RicArt145_FlagDed and RicArt145 above, use the same
            ' flag-then-amount order. ErogLib_c2_Flag breaks this order, because it is added long
            ' after ErogLib_c2.
            Columns.Add(dcDedAutoRegione)

            dcNumAutoMoto = New DataColumn("NumAutoMoto", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumAutoMoto)

            ' DedAutoMoto is Decimal, but the neighbouring DedAutoRegione is Int64 and
            ' NumAutoMoto is Int16. A value computed from them has to be converted before it
            ' is stored in an Int64 column.
            dcDedAutoMoto = New DataColumn("DedAutoMoto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' When a Decimal is written into one of the Int64 columns, ADO.NET converts it through
            ' IConvertible. That conversion rounds to the nearest whole number, and a value
            ' exactly halfway goes to the even neighbour: 12.5 is stored as 12, 13.5 as 14 and
            ' 12.6 as 13. Code that needs truncation or some other rounding must apply it before
            ' writing.
            Columns.Add(dcDedAutoMoto)

            dcFlagUlterioreDed = New DataColumn("FlagUlterioreDed", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagUlterioreDed)

            dcUlterioreDed = New DataColumn("UlterioreDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUlterioreDed)

            dcAltriCompNegDivSucc = New DataColumn("AltriCompNegDivSucc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriCompNegDivSucc)

            dcSpPubblicita = New DataColumn("SpPubblicita", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpPubblicita)

            dcDeduzioneCarburanti = New DataColumn("DeduzioneCarburanti", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' DeduzioneCarburanti and DedCarbIres, added among the _Ires columns, are spelled in
            ' unrelated ways. Adding "_Ires" or "Ires" to DeduzioneCarburanti gives no existing
            ' column, so any pairing between the two must name both explicitly.
            Columns.Add(dcDeduzioneCarburanti)

            ' The VarDimCodNN numbers start at 02 and skip 18, 21, 24, 25, 30 to 33 and 39.
            ' There is no VarDimValNN for codes 08, 14, 15 and 23. Those codes are followed by
            ' TotSpeRapp, then FlagIrapVirtuale10 and IrapVirtuale10, then FlagIrapPersDip and
            ' IrapDipendente, and then ImuDed. Name-building loops must handle these gaps.
            dcVarDimCod02 = New DataColumn("VarDimCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod02.MaxLength = 2
            Columns.Add(dcVarDimCod02)

            ' Unlike the VarAum block, the pairing of code and value by position does not hold
            ' everywhere here. After VarDimCod08 and VarDimCod23 a single Int64 column follows.
            ' After VarDimCod14 and VarDimCod15 two columns follow, and the first of them is an
            ' Int16 flag. The block holds forty-one code columns and thirty-seven VarDimValNN
            ' columns.
            dcVarDimVal02 = New DataColumn("VarDimVal02", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal02)

            dcVarDimCod03 = New DataColumn("VarDimCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod03.MaxLength = 2
            Columns.Add(dcVarDimCod03)

            dcVarDimVal03 = New DataColumn("VarDimVal03", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal03)

            dcVarDimCod04 = New DataColumn("VarDimCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod04.MaxLength = 2
            Columns.Add(dcVarDimCod04)

            dcVarDimVal04 = New DataColumn("VarDimVal04", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal04)

            dcVarDimCod05 = New DataColumn("VarDimCod05", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod05.MaxLength = 2
            Columns.Add(dcVarDimCod05)

            dcVarDimVal05 = New DataColumn("VarDimVal05", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal05)

            dcVarDimCod06 = New DataColumn("VarDimCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod06.MaxLength = 2
            Columns.Add(dcVarDimCod06)

            dcVarDimVal06 = New DataColumn("VarDimVal06", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal06)

            dcVarDimCod07 = New DataColumn("VarDimCod07", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod07.MaxLength = 2
            Columns.Add(dcVarDimCod07)

            dcVarDimVal07 = New DataColumn("VarDimVal07", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal07)

            dcVarDimCod08 = New DataColumn("VarDimCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod08.MaxLength = 2
            Columns.Add(dcVarDimCod08)

            dcTotSpeRapp = New DataColumn("TotSpeRapp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotSpeRapp)

            dcVarDimCod09 = New DataColumn("VarDimCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod09.MaxLength = 2
            Columns.Add(dcVarDimCod09)

            dcVarDimVal09 = New DataColumn("VarDimVal09", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal09)

            dcVarDimCod10 = New DataColumn("VarDimCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod10.MaxLength = 2
            Columns.Add(dcVarDimCod10)

            dcVarDimVal10 = New DataColumn("VarDimVal10", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal10)

            dcVarDimCod11 = New DataColumn("VarDimCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod11.MaxLength = 2
            Columns.Add(dcVarDimCod11)

            dcVarDimVal11 = New DataColumn("VarDimVal11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal11)

            dcVarDimCod12 = New DataColumn("VarDimCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod12.MaxLength = 2
            Columns.Add(dcVarDimCod12)

            dcVarDimVal12 = New DataColumn("VarDimVal12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal12)

            dcVarDimCod13 = New DataColumn("VarDimCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod13.MaxLength = 2
            Columns.Add(dcVarDimCod13)

            dcVarDimVal13 = New DataColumn("VarDimVal13", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal13)

            dcVarDimCod14 = New DataColumn("VarDimCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod14.MaxLength = 2
            Columns.Add(dcVarDimCod14)

            ' Reading this flag the same way as an amount still succeeds, because Int16 widens to
            ' Int64. A loop that adds the column after each VarDim code into a total would
            ' therefore add the flag's value without raising any error. The same holds for
            ' FlagIrapPersDip after VarDimCod15.
            dcFlagIrapVirtuale10 = New DataColumn("FlagIrapVirtuale10", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIrapVirtuale10)

            dcIrapVirtuale10 = New DataColumn("IrapVirtuale10", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIrapVirtuale10)

            dcVarDimCod15 = New DataColumn("VarDimCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod15.MaxLength = 2
            Columns.Add(dcVarDimCod15)

            dcFlagIrapPersDip = New DataColumn("FlagIrapPersDip", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIrapPersDip)

            dcIrapDipendente = New DataColumn("IrapDipendente", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIrapDipendente)

            dcVarDimCod16 = New DataColumn("VarDimCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod16.MaxLength = 2
            Columns.Add(dcVarDimCod16)

            dcVarDimVal16 = New DataColumn("VarDimVal16", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal16)

            dcVarDimCod17 = New DataColumn("VarDimCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod17.MaxLength = 2
            Columns.Add(dcVarDimCod17)

            dcVarDimVal17 = New DataColumn("VarDimVal17", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal17)

            dcVarDimCod19 = New DataColumn("VarDimCod19", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod19.MaxLength = 2
            Columns.Add(dcVarDimCod19)

            dcVarDimVal19 = New DataColumn("VarDimVal19", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal19)

            dcVarDimCod20 = New DataColumn("VarDimCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod20.MaxLength = 2
            Columns.Add(dcVarDimCod20)

            dcVarDimVal20 = New DataColumn("VarDimVal20", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal20)

            dcVarDimCod22 = New DataColumn("VarDimCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod22.MaxLength = 2
            Columns.Add(dcVarDimCod22)

            dcVarDimVal22 = New DataColumn("VarDimVal22", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal22)

            dcVarDimCod23 = New DataColumn("VarDimCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod23.MaxLength = 2
            Columns.Add(dcVarDimCod23)

            ' ImuDed takes the slot after VarDimCod23, and the next code column is VarDimCod26.
            ' Codes 24 and 25 have no columns at all, so a lookup for VarDimCod24 returns Nothing.
            dcImuDed = New DataColumn("ImuDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImuDed)

            dcVarDimCod26 = New DataColumn("VarDimCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod26.MaxLength = 2
            Columns.Add(dcVarDimCod26)

            dcVarDimVal26 = New DataColumn("VarDimVal26", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal26)

            dcVarDimCod27 = New DataColumn("VarDimCod27", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod27.MaxLength = 2
            Columns.Add(dcVarDimCod27)

            dcVarDimVal27 = New DataColumn("VarDimVal27", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal27)

            dcVarDimCod28 = New DataColumn("VarDimCod28", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod28.MaxLength = 2
            Columns.Add(dcVarDimCod28)

            dcVarDimVal28 = New DataColumn("VarDimVal28", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal28)

            dcVarDimCod29 = New DataColumn("VarDimCod29", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod29.MaxLength = 2
            Columns.Add(dcVarDimCod29)

            dcVarDimVal29 = New DataColumn("VarDimVal29", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal29)

            dcVarDimCod34 = New DataColumn("VarDimCod34", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod34.MaxLength = 2
            Columns.Add(dcVarDimCod34)

            dcVarDimVal34 = New DataColumn("VarDimVal34", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal34)

            dcVarDimCod35 = New DataColumn("VarDimCod35", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod35.MaxLength = 2
            Columns.Add(dcVarDimCod35)

            dcVarDimVal35 = New DataColumn("VarDimVal35", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal35)

            dcVarDimCod36 = New DataColumn("VarDimCod36", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod36.MaxLength = 2
            Columns.Add(dcVarDimCod36)

            dcVarDimVal36 = New DataColumn("VarDimVal36", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal36)

            dcVarDimCod37 = New DataColumn("VarDimCod37", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod37.MaxLength = 2
            Columns.Add(dcVarDimCod37)

            dcVarDimVal37 = New DataColumn("VarDimVal37", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal37)

            dcVarDimCod38 = New DataColumn("VarDimCod38", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod38.MaxLength = 2
            Columns.Add(dcVarDimCod38)

            dcVarDimVal38 = New DataColumn("VarDimVal38", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal38)

            dcVarDimCod40 = New DataColumn("VarDimCod40", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod40.MaxLength = 2
            Columns.Add(dcVarDimCod40)

            dcVarDimVal40 = New DataColumn("VarDimVal40", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal40)

            dcVarDimCod41 = New DataColumn("VarDimCod41", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod41.MaxLength = 2
            Columns.Add(dcVarDimCod41)

            dcVarDimVal41 = New DataColumn("VarDimVal41", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal41)

            dcVarDimCod42 = New DataColumn("VarDimCod42", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod42.MaxLength = 2
            Columns.Add(dcVarDimCod42)

            dcVarDimVal42 = New DataColumn("VarDimVal42", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal42)

            dcVarDimCod43 = New DataColumn("VarDimCod43", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod43.MaxLength = 2
            Columns.Add(dcVarDimCod43)

            dcVarDimVal43 = New DataColumn("VarDimVal43", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal43)

            dcVarDimCod44 = New DataColumn("VarDimCod44", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod44.MaxLength = 2
            Columns.Add(dcVarDimCod44)

            dcVarDimVal44 = New DataColumn("VarDimVal44", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal44)

            dcVarDimCod45 = New DataColumn("VarDimCod45", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod45.MaxLength = 2
            Columns.Add(dcVarDimCod45)

            dcVarDimVal45 = New DataColumn("VarDimVal45", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal45)

            dcVarDimCod46 = New DataColumn("VarDimCod46", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod46.MaxLength = 2
            Columns.Add(dcVarDimCod46)

            dcVarDimVal46 = New DataColumn("VarDimVal46", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal46)

            dcVarDimCod47 = New DataColumn("VarDimCod47", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod47.MaxLength = 2
            Columns.Add(dcVarDimCod47)

            dcVarDimVal47 = New DataColumn("VarDimVal47", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal47)

            dcVarDimCod48 = New DataColumn("VarDimCod48", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod48.MaxLength = 2
            Columns.Add(dcVarDimCod48)

            dcVarDimVal48 = New DataColumn("VarDimVal48", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal48)

            dcVarDimCod49 = New DataColumn("VarDimCod49", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod49.MaxLength = 2
            Columns.Add(dcVarDimCod49)

            dcVarDimVal49 = New DataColumn("VarDimVal49", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal49)

            dcVarDimCod50 = New DataColumn("VarDimCod50", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod50.MaxLength = 2
            Columns.Add(dcVarDimCod50)

            dcVarDimVal50 = New DataColumn("VarDimVal50", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVarDimVal50)

            dcVarDimCod99 = New DataColumn("VarDimCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod99.MaxLength = 2
            Columns.Add(dcVarDimCod99)

            dcVarDimVal99 = New DataColumn("VarDimVal99", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' VarDimVal99 exists here, while in the VarAum block code 99 is followed by
            ' AltriCompPosDivSucc. TotAltriCompNeg comes right after this pair, just as
            ' TotAltriCompPos comes after the VarAum block. Neither total is linked to the pairs
            ' by any expression.
            Columns.Add(dcVarDimVal99)

            dcTotAltriCompNeg = New DataColumn("TotAltriCompNeg", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAltriCompNeg)

            dcBonusCap = New DataColumn("BonusCap", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBonusCap)

            dcPatentBox_c2 = New DataColumn("PatentBox_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' PatentBox_c2 has no _c1 column, and Documentazione_c3 has neither _c1 nor _c2.
            ' EsenteImpSocC3 and EsenteImpSocC4 use an upper-case C with no underscore. Names
            ' built from a stem plus "_cN" reach only some of these columns.
            Columns.Add(dcPatentBox_c2)

            dcDocumentazione_c3 = New DataColumn("Documentazione_c3", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDocumentazione_c3)

            dcEsenteImpSocC3 = New DataColumn("EsenteImpSocC3", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEsenteImpSocC3)

            dcEsenteImpSocC4 = New DataColumn("EsenteImpSocC4", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEsenteImpSocC4)

            dcReddDetTOT = New DataColumn("ReddDetTOT", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' ReddDetTOT, ReddPart_TOT and PerdPart_TOT end in capital TOT, while most totals here
            ' begin with Tot. Columns(name) falls back to a case-insensitive match, so
            ' "ReddDetTot" still finds ReddDetTOT. "TotReddDet", however, matches no column and
            ' returns Nothing.
            Columns.Add(dcReddDetTOT)

            dcTotCompNeg = New DataColumn("TotCompNeg", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCompNeg)

            ' Differenza is the unsuffixed counterpart of DifferenzaIres further down.
            ' DifferenzaRid_Ires, also further down, has no unsuffixed DifferenzaRid column
            ' anywhere in the table.
            dcDifferenza = New DataColumn("Differenza", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDifferenza)

            dcReddPart_c3 = New DataColumn("ReddPart_c3", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPart_c3)

            dcReddPart_TOT = New DataColumn("ReddPart_TOT", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPart_TOT)

            dcPerdPart_TOT = New DataColumn("PerdPart_TOT", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPart_TOT)

            dcPerditeNoComp = New DataColumn("PerditeNoComp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeNoComp)

            dcReddLordo_c2 = New DataColumn("ReddLordo_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddLordo_c2)

            dcPerdNoCompIll = New DataColumn("PerdNoCompIll", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdNoCompIll)

            dcPerdNoCompPN = New DataColumn("PerdNoCompPN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdNoCompPN)

            ' PerdNoCompIll and PerdNoCompPN use the short Perd stem, while PerditeNoComp and
            ' PerditeNoCompPNIll use Perdite. All four are separate columns, and the spellings
            ' change again among the _Ires columns below.
            dcPerditeNoCompPNIll = New DataColumn("PerditeNoCompPNIll", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeNoCompPNIll)

            dcErogLib_c1 = New DataColumn("ErogLib_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLib_c1)

            dcErogLib_c2 = New DataColumn("ErogLib_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' ErogLib_c2 is an Int64 amount. Its Int16 flag, ErogLib_c2_Flag, is added near the
            ' end of the table, and ErogLib_c2_Ires among the _Ires columns, so the three related
            ' names lie far apart in ordinal order. Copying them together needs three lookups by
            ' name.
            Columns.Add(dcErogLib_c2)

            dcProvEse_c1 = New DataColumn("ProvEse_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvEse_c1)

            dcProvEse_c2 = New DataColumn("ProvEse_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvEse_c2)

            dcFlagPerdPiena = New DataColumn("FlagPerdPiena", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagPerdPiena.MaxLength = 1
            Columns.Add(dcFlagPerdPiena)

            dcReddPerd_EncSpPf = New DataColumn("ReddPerd_EncSpPf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPerd_EncSpPf)

            dcPerdPN = New DataColumn("PerdPN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPN)

            dcPerditeAnno = New DataColumn("PerditeAnno", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeAnno)

            dcPerditeComp_c1 = New DataColumn("PerditeComp_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' PerditeComp_c1, _c2 and _c3 are contiguous here and again among the _Ires columns.
            ' This is one of the few groups where a stem plus _c1 to _c3 finds every column, both
            ' with and without the suffix.
            Columns.Add(dcPerditeComp_c1)

            dcPerditeComp_c2 = New DataColumn("PerditeComp_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeComp_c2)

            dcPerditeComp_c3 = New DataColumn("PerditeComp_c3", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeComp_c3)

            dcReddito_ENC_PF = New DataColumn("Reddito_ENC_PF", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddito_ENC_PF)

            ' RitPrec, RitProv, RitAtt and RitBonifici are Decimal and can hold fractional
            ' amounts. TotRitenute below is Int64 and cannot keep a fraction, so a total
            ' written there from these columns loses the fractional part.
            dcRitPrec = New DataColumn("RitPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitPrec)

            dcRitProv = New DataColumn("RitProv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitProv)

            dcRitAtt = New DataColumn("RitAtt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitAtt)

            dcRitBonifici = New DataColumn("RitBonifici", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitBonifici)

            dcTotRitenute = New DataColumn("TotRitenute", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRitenute)

            dcReddTrustPN = New DataColumn("ReddTrustPN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddTrustPN)

            ' TotRitenutePN is stored independently of TotRitenute and of ReddTrustPN, which sits
            ' between them. No column in this table holds a computed sum of RitPrec through
            ' RitBonifici.
            dcTotRitenutePN = New DataColumn("TotRitenutePN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRitenutePN)

            dcAV_CreFondC1 = New DataColumn("AV_CreFondC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' The AV_ block holds fifteen columns: eight ending in C1 and seven ending in Trust.
            ' AV_EccTrasC1 is the only C1 column with no Trust partner. Code that walks the block
            ' two columns at a time as C1/Trust pairs falls out of step after AV_RitTrust.
            Columns.Add(dcAV_CreFondC1)

            dcAV_CreFondTrust = New DataColumn("AV_CreFondTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_CreFondTrust)

            dcAV_CreEsteroC1 = New DataColumn("AV_CreEsteroC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_CreEsteroC1)

            dcAV_CreEsteroTrust = New DataColumn("AV_CreEsteroTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_CreEsteroTrust)

            dcAV_RitC1 = New DataColumn("AV_RitC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_RitC1)

            dcAV_RitTrust = New DataColumn("AV_RitTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_RitTrust)

            dcAV_EccTrasC1 = New DataColumn("AV_EccTrasC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_EccTrasC1)

            dcAV_CreAltriC1 = New DataColumn("AV_CreAltriC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_CreAltriC1)

            dcAV_CreAltriTrust = New DataColumn("AV_CreAltriTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_CreAltriTrust)

            dcAV_AccTrasC1 = New DataColumn("AV_AccTrasC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_AccTrasC1)

            dcAV_AccTrasTrust = New DataColumn("AV_AccTrasTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_AccTrasTrust)

            dcAV_ImpEstereC1 = New DataColumn("AV_ImpEstereC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_ImpEstereC1)

            dcAV_ImpEstereTrust = New DataColumn("AV_ImpEstereTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_ImpEstereTrust)

            dcAV_ImpSostC1 = New DataColumn("AV_ImpSostC1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_ImpSostC1)

            dcAV_ImpSostTrust = New DataColumn("AV_ImpSostTrust", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAV_ImpSostTrust)

            dcInsusRimanenze = New DataColumn("InsusRimanenze", GetType(String), Nothing, System.Data.MappingType.Element)
            ' InsusRimanenze is a one-character string placed ahead of the RimFinali amounts. Like
            ' the other string flags, it is checked only for length, so any single character is
            ' accepted.
            dcInsusRimanenze.MaxLength = 1
            Columns.Add(dcInsusRimanenze)

            dcRimFinaliArt92 = New DataColumn("RimFinaliArt92", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRimFinaliArt92)

            dcRimFinaliArt93 = New DataColumn("RimFinaliArt93", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRimFinaliArt93)

            dcRimFinaliArt94 = New DataColumn("RimFinaliArt94", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRimFinaliArt94)

            dcRimFinAggi = New DataColumn("RimFinAggi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRimFinAggi)

            ' The _Ires columns repeat the result and loss columns above under a suffix, but
            ' the names do not always match. Appending _Ires to PerditeNoCompPNIll or to
            ' ReddPerd_EncSpPf gives no existing column; the columns added here are
            ' PerdNoCompPNIll_Ires and RedPerd_EncSpPf_Ires. ErogLib_c1 has no _Ires
            ' counterpart in this table.
            dcDifferenzaIres = New DataColumn("DifferenzaIres", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' DifferenzaIres and DedCarbIres attach Ires without an underscore, while every other
            ' column in this run uses "_Ires". Adding "_Ires" to Differenza therefore gives a name
            ' that matches no column.
            Columns.Add(dcDifferenzaIres)

            dcDedCarbIres = New DataColumn("DedCarbIres", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDedCarbIres)

            dcDifferenzaRid_Ires = New DataColumn("DifferenzaRid_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDifferenzaRid_Ires)

            dcReddPart_c3_Ires = New DataColumn("ReddPart_c3_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPart_c3_Ires)

            dcReddPart_TOT_Ires = New DataColumn("ReddPart_TOT_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPart_TOT_Ires)

            dcPerdPart_TOT_Ires = New DataColumn("PerdPart_TOT_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPart_TOT_Ires)

            dcPerditeNoComp_Ires = New DataColumn("PerditeNoComp_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeNoComp_Ires)

            dcReddLordo_c2_Ires = New DataColumn("ReddLordo_c2_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddLordo_c2_Ires)

            dcPerdNoCompIll_Ires = New DataColumn("PerdNoCompIll_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdNoCompIll_Ires)

            dcPerdNoCompPN_Ires = New DataColumn("PerdNoCompPN_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdNoCompPN_Ires)

            dcPerdNoCompPNIll_Ires = New DataColumn("PerdNoCompPNIll_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdNoCompPNIll_Ires)

            dcErogLib_c2_Ires = New DataColumn("ErogLib_c2_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' ErogLib_c2_Ires and ProvEse_c2_Ires have no _c1 partners. ProvEse_c1, like
            ' ErogLib_c1, has no _Ires column in this table.
            Columns.Add(dcErogLib_c2_Ires)

            dcProvEse_c2_Ires = New DataColumn("ProvEse_c2_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvEse_c2_Ires)

            dcPerdPN_Ires = New DataColumn("PerdPN_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPN_Ires)

            dcRedPerd_EncSpPf_Ires = New DataColumn("RedPerd_EncSpPf_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedPerd_EncSpPf_Ires)

            dcPerditeAnno_Ires = New DataColumn("PerditeAnno_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeAnno_Ires)

            dcPerditeComp_c1_Ires = New DataColumn("PerditeComp_c1_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeComp_c1_Ires)

            dcPerditeComp_c2_Ires = New DataColumn("PerditeComp_c2_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeComp_c2_Ires)

            dcPerditeComp_c3_Ires = New DataColumn("PerditeComp_c3_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerditeComp_c3_Ires)

            dcReddTrustPN_Ires = New DataColumn("ReddTrustPN_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' ReddTrustPN_Ires mirrors ReddTrustPN, but TotRitenutePN and the Rit columns have no
            ' _Ires copy. The suffixed group therefore covers only some of the columns it
            ' resembles.
            Columns.Add(dcReddTrustPN_Ires)

            dcReddito_ENC_PF_Ires = New DataColumn("Reddito_ENC_PF_Ires", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddito_ENC_PF_Ires)

            dcPlusvRat_c1 = New DataColumn("PlusvRat_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' PlusvRat and QuotaPlusv each have both _c1 and _c2 columns, while ContrRat has only
            ' _c1 and QuotaContr only _c2. A loop that builds _c1 and _c2 names for these four
            ' stems builds eight names and finds six columns.
            Columns.Add(dcPlusvRat_c1)

            dcPlusvRat_c2 = New DataColumn("PlusvRat_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvRat_c2)

            dcQuotaPlusv_c1 = New DataColumn("QuotaPlusv_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPlusv_c1)

            dcQuotaPlusv_c2 = New DataColumn("QuotaPlusv_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPlusv_c2)

            dcContrRat_c1 = New DataColumn("ContrRat_c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrRat_c1)

            dcQuotaContr_c2 = New DataColumn("QuotaContr_c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaContr_c2)

            ' Territorial incentives have exactly three fixed slots (_1, _2, _3). Each slot
            ' has a two-character type, a one-character state, two four-character fields, a
            ' two-character field and an amount. A fourth entry needs a whole new set of
            ' columns.
            dcAgevTerrTipo_1 = New DataColumn("AgevTerrTipo_1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrTipo_1.MaxLength = 2
            ' Each slot holds six columns in a fixed order. The matching column of slot 2 is
            ' therefore six positions after slot 1's, and slot 3's is twelve positions after.
            ' AgevTerrTotReddito follows eighteen positions after AgevTerrTipo_1.
            Columns.Add(dcAgevTerrTipo_1)

            dcAgevTerrStato_1 = New DataColumn("AgevTerrStato_1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_1.MaxLength = 1
            Columns.Add(dcAgevTerrStato_1)

            dcAgevTerrAnnDecor_1 = New DataColumn("AgevTerrAnnDecor_1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnDecor_1.MaxLength = 4
            ' AgevTerrAnnDecor and AgevTerrAnnRich are four-character strings, so comparing two of
            ' their values compares text, not numbers. In such a comparison "900" sorts after
            ' "1000", because the first characters are compared first.
            Columns.Add(dcAgevTerrAnnDecor_1)

            dcAgevTerrAnnRich_1 = New DataColumn("AgevTerrAnnRich_1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_1.MaxLength = 4
            Columns.Add(dcAgevTerrAnnRich_1)

            dcAgevTerrPr_1 = New DataColumn("AgevTerrPr_1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrPr_1.MaxLength = 2
            Columns.Add(dcAgevTerrPr_1)

            ' Each slot's amount column is spelled AvegTerrReddito_n, while the other columns
            ' of the slot start with AgevTerr. Lookups by name must use the spelling as it
            ' stands here.
            dcAvegTerrReddito_1 = New DataColumn("AvegTerrReddito_1", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAvegTerrReddito_1)

            dcAgevTerrTipo_2 = New DataColumn("AgevTerrTipo_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrTipo_2.MaxLength = 2
            Columns.Add(dcAgevTerrTipo_2)

            dcAgevTerrStato_2 = New DataColumn("AgevTerrStato_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_2.MaxLength = 1
            Columns.Add(dcAgevTerrStato_2)

            dcAgevTerrAnnDecor_2 = New DataColumn("AgevTerrAnnDecor_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnDecor_2.MaxLength = 4
            Columns.Add(dcAgevTerrAnnDecor_2)

            dcAgevTerrAnnRich_2 = New DataColumn("AgevTerrAnnRich_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_2.MaxLength = 4
            Columns.Add(dcAgevTerrAnnRich_2)

            dcAgevTerrPr_2 = New DataColumn("AgevTerrPr_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrPr_2.MaxLength = 2
            Columns.Add(dcAgevTerrPr_2)

            dcAvegTerrReddito_2 = New DataColumn("AvegTerrReddito_2", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAvegTerrReddito_2)

            dcAgevTerrTipo_3 = New DataColumn("AgevTerrTipo_3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrTipo_3.MaxLength = 2
            Columns.Add(dcAgevTerrTipo_3)

            dcAgevTerrStato_3 = New DataColumn("AgevTerrStato_3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_3.MaxLength = 1
            Columns.Add(dcAgevTerrStato_3)

            dcAgevTerrAnnDecor_3 = New DataColumn("AgevTerrAnnDecor_3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnDecor_3.MaxLength = 4
            Columns.Add(dcAgevTerrAnnDecor_3)

            dcAgevTerrAnnRich_3 = New DataColumn("AgevTerrAnnRich_3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_3.MaxLength = 4
            Columns.Add(dcAgevTerrAnnRich_3)

            dcAgevTerrPr_3 = New DataColumn("AgevTerrPr_3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrPr_3.MaxLength = 2
            Columns.Add(dcAgevTerrPr_3)

            dcAvegTerrReddito_3 = New DataColumn("AvegTerrReddito_3", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' AvegTerrReddito_3 is the last slot amount. AgevTerrTotReddito, added after it, uses
            ' the AgevTerr spelling, unlike the three amounts beside it. A name built from the
            ' amount columns' stem plus "TotReddito" matches nothing.
            Columns.Add(dcAvegTerrReddito_3)

            ' AgevTerrTotReddito is a stored column, not an expression. It matches the sum of
            ' the three slot amounts only if the code writing them also updates it.
            dcAgevTerrTotReddito = New DataColumn("AgevTerrTotReddito", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAgevTerrTotReddito)

            dcRicProv_S24 = New DataColumn("RicProv_S24", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' RicProv_S24 through RisConOrigine_S47 end in _S with a number. The numbers jump from
            ' 26 to 44, so a loop over the suffix numbers must skip 27 to 43.
            Columns.Add(dcRicProv_S24)

            dcRicProvAttIst_S25 = New DataColumn("RicProvAttIst_S25", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicProvAttIst_S25)

            dcSpeseCompNeg_S26 = New DataColumn("SpeseCompNeg_S26", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeseCompNeg_S26)

            dcRisAnteTrasf_S44 = New DataColumn("RisAnteTrasf_S44", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRisAnteTrasf_S44)

            dcRisDivCopPerd_S45 = New DataColumn("RisDivCopPerd_S45", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRisDivCopPerd_S45)

            dcRisSenzaOrigine_S46 = New DataColumn("RisSenzaOrigine_S46", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRisSenzaOrigine_S46)

            dcRisConOrigine_S47 = New DataColumn("RisConOrigine_S47", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRisConOrigine_S47)

            ' NumModUtiliEst and NumModAccCeduto are stored independently of
            ' TotUtiliDistribuiti and TotAccontoCeduto. The table does not keep these counts
            ' consistent with the totals.
            dcNumModUtiliEst = New DataColumn("NumModUtiliEst", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModUtiliEst)

            dcTotUtiliDistribuiti = New DataColumn("TotUtiliDistribuiti", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotUtiliDistribuiti)

            dcTotCredRedditi = New DataColumn("TotCredRedditi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' TotCredRedditi and TotCredReddPN, then TotCredUtiliDist and TotCredUtiliPN, form two
            ' pairs, each with a PN variant. They sit between the two count-and-total pairs, and
            ' none of the four is computed by the table.
            Columns.Add(dcTotCredRedditi)

            dcTotCredReddPN = New DataColumn("TotCredReddPN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCredReddPN)

            dcTotCredUtiliDist = New DataColumn("TotCredUtiliDist", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCredUtiliDist)

            dcTotCredUtiliPN = New DataColumn("TotCredUtiliPN", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotCredUtiliPN)

            dcNumModAccCeduto = New DataColumn("NumModAccCeduto", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumModAccCeduto)

            dcTotAccontoCeduto = New DataColumn("TotAccontoCeduto", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAccontoCeduto)

            dcSpNewCostEsPrec = New DataColumn("SpNewCostEsPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpNewCostEsPrec)

            dcSpNewCostEsCorr = New DataColumn("SpNewCostEsCorr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpNewCostEsCorr)

            dcSpNewCostImpDed = New DataColumn("SpNewCostImpDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpNewCostImpDed)

            dcSpNewCostResiduo = New DataColumn("SpNewCostResiduo", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpNewCostResiduo)

            dcErogLib_c2_Flag = New DataColumn("ErogLib_c2_Flag", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcErogLib_c2_Flag)

            dcUtPerdLeaseBack = New DataColumn("UtPerdLeaseBack", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtPerdLeaseBack)

            dcAltriCompPos = New DataColumn("AltriCompPos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' AltriCompPos here and TotAltriCompPos beside the VarAum block are two separate
            ' columns. So are AltriCompNeg below and TotAltriCompNeg beside the VarDim block.
            ' Storing a value in one column of either pair leaves the other DBNull.
            Columns.Add(dcAltriCompPos)

            dcIncrLavInterni = New DataColumn("IncrLavInterni", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIncrLavInterni)

            dcPlusvPartImp = New DataColumn("PlusvPartImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvPartImp)

            dcCompNoAffNoAmm = New DataColumn("CompNoAffNoAmm", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompNoAffNoAmm)

            dcAltreSpLavDip = New DataColumn("AltreSpLavDip", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' AltreSpLavDip is a different column from AltreSpeseLavDip, which sits near the Comp
            ' columns. The names differ by more than letter case, so Columns(name) returns one or
            ' the other, never both, and a lookup by string that uses the wrong one is not caught
            ' until run time.
            Columns.Add(dcAltreSpLavDip)

            dcCompNoAff = New DataColumn("CompNoAff", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompNoAff)

            dcFondiPrev = New DataColumn("FondiPrev", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFondiPrev)

            dcAmmCostiPlur = New DataColumn("AmmCostiPlur", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmCostiPlur)

            dcSpPromozionali = New DataColumn("SpPromozionali", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpPromozionali)

            dcAltriCompNeg = New DataColumn("AltriCompNeg", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriCompNeg)

            dcOneriDivGest = New DataColumn("OneriDivGest", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOneriDivGest)

            dcPerdCreditiDed = New DataColumn("PerdCreditiDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdCreditiDed)

            dcRivGiornaliCanc = New DataColumn("RivGiornaliCanc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRivGiornaliCanc)

            dcUtiPerdCambiDed = New DataColumn("UtiPerdCambiDed", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiPerdCambiDed)

            dcAccOneriDiv = New DataColumn("AccOneriDiv", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAccOneriDiv)

            dcCostiGodBeniTerzi = New DataColumn("CostiGodBeniTerzi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiGodBeniTerzi)

            dcContributiSoloLav = New DataColumn("ContributiSoloLav", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContributiSoloLav)

            dcAltriCostiServ = New DataColumn("AltriCostiServ", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriCostiServ)

            dcSpAcqServizi = New DataColumn("SpAcqServizi", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpAcqServizi)

            dcManFabImmob = New DataColumn("ManFabImmob", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcManFabImmob)

            dcContrAmmSoci = New DataColumn("ContrAmmSoci", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContrAmmSoci)

            dcImposteTasse = New DataColumn("ImposteTasse", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImposteTasse)

            dcCompNegTrasf = New DataColumn("CompNegTrasf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompNegTrasf)

            dcMinConvProd = New DataColumn("MinConvProd", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMinConvProd)

            ' RicVendPrest, AltriRicProv, ProvPart, AltriProvFin and TotDettRicProv are
            ' Decimal, while most amounts in this table are Int64. Values moved between the
            ' two groups lose any fraction on the Int64 side.
            dcRicVendPrest = New DataColumn("RicVendPrest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicVendPrest)

            dcAltriRicProv = New DataColumn("AltriRicProv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriRicProv)

            dcProvPart = New DataColumn("ProvPart", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvPart)

            dcAltriProvFin = New DataColumn("AltriProvFin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltriProvFin)

            dcTotDettRicProv = New DataColumn("TotDettRicProv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TotDettRicProv is Decimal, like the four columns before it. A sum of those four can
            ' therefore be stored here with its fraction, whereas writing the same sum into an
            ' Int64 total rounds it.
            Columns.Add(dcTotDettRicProv)

            ' Sys_NumArc is a string of at most three characters, not a number, so "1" and
            ' "001" are different key values. Both can exist side by side under the same
            ' ChiavePadre and ChiaveCustom.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is the third key column, and it is the only one without the PK mark. If
            ' numbers are written into it as decimal text, the largest that fits is "999". The
            ' text "1000" needs four characters and fails on assignment.
            Columns.Add(dcSys_NumArc)

            ' This table instance generates Sys_Identity itself: starting from an empty table,
            ' three added rows receive 1, 2 and 3. The column is not part of the unique key,
            ' so two rows are told apart for Find and for the constraint by the three key
            ' columns, not by this value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement assigns a value as soon as NewRow creates a row. A row made with
            ' NewRow and never added still uses up a number, and the number of a deleted row is
            ' not reused: with rows 1, 2 and 3 added, deleting row 3 and adding another row gives
            ' 4. An Integer column tops out at 2147483647.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is an Int32, while the key columns are strings. Rows.Find works only
            ' through the primary key, so finding a row by Sys_Identity needs Select or a loop
            ' over the rows.
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic rejects DBNull but has no default value and no auto-increment. The
            ' caller must assign it before Rows.Add, or the add fails with
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added, so it is the final element of ItemArray, right
            ' after Sys_Identity. Rows.Add with an array of values and LoadDataRow both take
            ' values in column order. Passing Nothing in the Sys_Identity position lets the table
            ' generate that value, but Sys_NumDic still needs a real one. The unique key below is
            ' added only after this last column.
            Columns.Add(dcSys_NumDic)

            ' Passing True makes these three columns the table's primary key, so ADO.NET also
            ' stops each of them from accepting DBNull. A row missing ChiavePadre,
            ' ChiaveCustom or Sys_NumArc is rejected when it is added. A second row with the
            ' same three values raises ConstraintException. Rows.Find then takes the three
            ' values in this order: parent key, custom key, archive number. The constraint
            ' refers to columns added above, so it has to stay after all three Columns.Add
            ' calls.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_044", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class

End Class
