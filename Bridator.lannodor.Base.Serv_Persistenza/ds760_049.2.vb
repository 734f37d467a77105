' Defines the in-memory schema of the _760_049 table inside the ds760_049 dataset, and that schema
' comes entirely from InitClass. The method creates the columns in a fixed order and keeps each
' one in its dc field. Each column gets a .NET type of String, Int16, Int32, Int64 or Decimal and,
' when it holds text, a maximum length, before it is appended to Columns. No column has an
' expression or a default value; apart from the auto-numbered Sys_Identity, every value must come
' from the code that fills the rows. Once all columns exist, a unique constraint over ChiavePadre,
' ChiaveCustom and Sys_NumArc is added as the primary key, so that step must stay last.
Partial Public Class ds760_049
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " TABELLA [_760_049] "

    Partial Public Class _760_049DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase


        ''' <summary>
        ''' Builds the whole schema in one pass and fails if repeated on the same table. A
        ''' DataColumnCollection rejects a second column with a name it already holds, so a second
        ''' call throws at the first Columns.Add. The steps depend on each other only at the end:
        ''' the constraint names three columns, and those columns must already belong to this
        ''' table's Columns when it is added.
        ''' </summary>
        Private Sub InitClass()

            ' Columns take their ordinal positions from the order of these Add calls, so FLAG is
            ' ordinal 0 and each later column follows in sequence. Inserting a new column anywhere
            ' but after Sys_NumDic shifts the ordinal of every column below it. Any code that
            ' reads or writes fields by index would then silently hit the wrong column.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced only for string columns. With a limit of 1, "A" is accepted
            ' and "AB" is rejected with an exception. Columns on which MaxLength is never set keep
            ' the default of -1, which disables the length check entirely.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar and OraVar are plain strings, so the table imposes only a length on them and
            ' no format. A 6-character value fits in DatVar, while a 7-character value is refused;
            ' OraVar allows at most 4 characters.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is one of the three columns of the primary key created at the end of the
            ' method. Once that key exists, the column no longer accepts DBNull, so a row added
            ' without a value here is refused with an exception.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in the column's ExtendedProperties collection;
            ' DataTable itself neither reads nor enforces it. It is set on ChiavePadre and
            ' ChiaveCustom but not on Sys_NumArc, even though all three make up the key added
            ' below. Code that builds a key from this tag alone therefore gets two columns, while
            ' the table's own primary key has three.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' Key values are compared as strings, so "001" and "01" are different keys and padding
            ' must be consistent for lookups to match. Comparisons follow the table's
            ' CaseSensitive setting, which is false unless set on the table or its dataset. By
            ' default, then, "a1b" and "A1B" count as the same key value.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Int16 holds whole numbers from -32768 to 32767. A value outside that range, or text
            ' that cannot be converted, is rejected when it is assigned. Most numeric columns
            ' below use Int64 instead, so the same number may fit in a neighbouring column but not
            ' in this one.
            Me.dcCalc_Q = New DataColumn("Calc_Q", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_Q)
            Me.dcBarRiep = New DataColumn("BarRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarRiep.MaxLength = 1
            Me.Columns.Add(Me.dcBarRiep)
            ' The limit here is 16 characters: a 16-character string fits, and a 17-character one
            ' is rejected.
            Me.dcCodFisFunz = New DataColumn("CodFisFunz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisFunz.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisFunz)
            ' IK1 opens a long run of Int64 columns. Like every column here it has no default
            ' value, so a new row holds DBNull in it until it is set. Reading it through the
            ' untyped indexer returns DBNull.Value rather than 0, and callers must test for that
            ' before converting.
            Me.dcIK1 = New DataColumn("IK1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK1)
            Me.dcIK2 = New DataColumn("IK2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK2)
            Me.dcIK3 = New DataColumn("IK3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK3)
            ' No column has an Expression, so the table does not compute IK4 from IK4Ric, IK4Appr
            ' and IK4Contr. Any relation between these four values has to be kept by the code that
            ' writes them.
            Me.dcIK4Ric = New DataColumn("IK4Ric", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK4Ric)
            Me.dcIK4Appr = New DataColumn("IK4Appr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK4Appr)
            Me.dcIK4Contr = New DataColumn("IK4Contr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK4Contr)
            Me.dcIK4 = New DataColumn("IK4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK4)
            Me.dcIK5 = New DataColumn("IK5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK5)
            Me.dcIK6 = New DataColumn("IK6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK6)
            Me.dcIK7 = New DataColumn("IK7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK7)
            Me.dcIK8 = New DataColumn("IK8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK8)
            Me.dcIK9 = New DataColumn("IK9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK9)
            Me.dcIK10 = New DataColumn("IK10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK10)
            ' CalcIK11 is Int16 although it sits among Int64 columns. It therefore has a much
            ' smaller range than IK11 next to it: 40000 fits in IK11 but is rejected by CalcIK11.
            Me.dcCalcIK11 = New DataColumn("CalcIK11", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcIK11)
            Me.dcIK11 = New DataColumn("IK11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK11)
            Me.dcIK12 = New DataColumn("IK12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK12)
            Me.dcIK13 = New DataColumn("IK13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK13)
            Me.dcIK14 = New DataColumn("IK14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK14)
            Me.dcIK15 = New DataColumn("IK15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK15)
            Me.dcIK16 = New DataColumn("IK16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK16)
            Me.dcIK17 = New DataColumn("IK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK17)
            Me.dcIK18 = New DataColumn("IK18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK18)
            Me.dcIK19c2 = New DataColumn("IK19c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK19c2)
            Me.dcIK19c3 = New DataColumn("IK19c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK19c3)
            ' The IK20 group has four companion columns before IK20, one more than the IK4 group,
            ' and IK20Residuo is added much further down. As with IK4, nothing in the schema ties
            ' their values together.
            Me.dcIK20Ric = New DataColumn("IK20Ric", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20Ric)
            Me.dcIK20Ass = New DataColumn("IK20Ass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20Ass)
            Me.dcIK20Appr = New DataColumn("IK20Appr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20Appr)
            Me.dcIK20Contr = New DataColumn("IK20Contr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20Contr)
            Me.dcIK20 = New DataColumn("IK20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20)
            Me.dcIK21 = New DataColumn("IK21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK21)
            Me.dcIK22 = New DataColumn("IK22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK22)
            Me.dcIK23 = New DataColumn("IK23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK23)
            ' IK24 has three companion columns here, and IK24Residuo is added later next to
            ' IK20Residuo. The table does not keep any sum or difference among them.
            Me.dcIK24Ass = New DataColumn("IK24Ass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK24Ass)
            Me.dcIK24Appr = New DataColumn("IK24Appr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK24Appr)
            Me.dcIK24Contr = New DataColumn("IK24Contr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK24Contr)
            Me.dcIK24 = New DataColumn("IK24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK24)
            Me.dcIK25 = New DataColumn("IK25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK25)
            ' The columns from here to IR26 are independent Int64 values. Only whole numbers are
            ' stored, and nothing in the table relates one column to another.
            Me.dcOneriFinPrec = New DataColumn("OneriFinPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriFinPrec)
            Me.dcSaldoIrapPrec = New DataColumn("SaldoIrapPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSaldoIrapPrec)
            Me.dcOneriFinPrecBis = New DataColumn("OneriFinPrecBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOneriFinPrecBis)
            Me.dcCostiPrec = New DataColumn("CostiPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiPrec)
            Me.dcCostiPrecBis = New DataColumn("CostiPrecBis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiPrecBis)
            Me.dcIR20 = New DataColumn("IR20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR20)
            Me.dcIR21 = New DataColumn("IR21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR21)
            Me.dcIR22c3 = New DataColumn("IR22c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR22c3)
            Me.dcIR22c4 = New DataColumn("IR22c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR22c4)
            ' IR24Flag is an Int16 placed three columns before the Int64 IR24. The schema does not
            ' link the two, so setting one leaves the other unchanged.
            Me.dcIR24Flag = New DataColumn("IR24Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR24Flag)
            ' IR23Man and IR23 are separate columns, and the table keeps both values. Choosing
            ' which one applies is left to the code that reads them.
            Me.dcIR23Man = New DataColumn("IR23Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR23Man)
            Me.dcIR23 = New DataColumn("IR23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR23)
            Me.dcIR24 = New DataColumn("IR24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR24)
            Me.dcIR25 = New DataColumn("IR25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR25)
            Me.dcDiffZFU = New DataColumn("DiffZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiffZFU)
            Me.dcCreRivAttiRec = New DataColumn("CreRivAttiRec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreRivAttiRec)
            ' IAccDovIR and the three columns after it are Decimal, so they keep fractional parts.
            ' A value of 12.5 stays 12.5 here, whereas the Int64 columns store whole numbers only
            ' and would convert the same value to an integer.
            Me.dcIAccDovIR = New DataColumn("IAccDovIR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIAccDovIR)
            Me.dcIAccVerIR = New DataColumn("IAccVerIR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIAccVerIR)
            Me.dcIIAccDovIR = New DataColumn("IIAccDovIR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccDovIR)
            Me.dcIIAccVerIR = New DataColumn("IIAccVerIR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIIAccVerIR)
            Me.dcIR26 = New DataColumn("IR26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR26)
            ' CodReg is limited to 2 characters and Regione to 25. They are separate columns, so
            ' the table does not check that they agree with each other.
            Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            Me.Columns.Add(Me.dcCodReg)
            Me.dcRegione = New DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegione.MaxLength = 25
            Me.Columns.Add(Me.dcRegione)
            Me.dcIrapDaVers = New DataColumn("IrapDaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIrapDaVers)
            Me.dcIR27 = New DataColumn("IR27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR27)
            Me.dcIR28c1 = New DataColumn("IR28c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR28c1)
            Me.dcIR28c2EccZFU = New DataColumn("IR28c2EccZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR28c2EccZFU)
            Me.dcIR28 = New DataColumn("IR28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR28)
            Me.dcIR29 = New DataColumn("IR29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR29)
            Me.dcIR30 = New DataColumn("IR30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR30)
            Me.dcIR31 = New DataColumn("IR31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR31)
            ' These columns are one-character strings, not Boolean. Any single character is
            ' accepted, so the set of allowed values is not enforced here. An empty string and
            ' DBNull are also distinct values that code reading these columns must tell apart.
            Me.dcIS33Opzione = New DataColumn("IS33Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS33Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcIS33Opzione)
            Me.dcIS33Revoca = New DataColumn("IS33Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS33Revoca.MaxLength = 1
            Me.Columns.Add(Me.dcIS33Revoca)
            Me.dcIS34Opzione = New DataColumn("IS34Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS34Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcIS34Opzione)
            Me.dcIS34Revoca = New DataColumn("IS34Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS34Revoca.MaxLength = 1
            Me.Columns.Add(Me.dcIS34Revoca)
            ' The five Sez/Cod pairs are fixed columns rather than rows of a child table, so each
            ' row holds at most five such pairs. Each Sez is an Int16 and each Cod a string of up
            ' to 6 characters; a further pair would need two new columns.
            Me.dcIS36Sez1 = New DataColumn("IS36Sez1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS36Sez1)
            Me.dcIS36Cod1 = New DataColumn("IS36Cod1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS36Cod1.MaxLength = 6
            Me.Columns.Add(Me.dcIS36Cod1)
            Me.dcIS36Sez2 = New DataColumn("IS36Sez2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS36Sez2)
            Me.dcIS36Cod2 = New DataColumn("IS36Cod2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS36Cod2.MaxLength = 6
            Me.Columns.Add(Me.dcIS36Cod2)
            Me.dcIS36Sez3 = New DataColumn("IS36Sez3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS36Sez3)
            Me.dcIS36Cod3 = New DataColumn("IS36Cod3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS36Cod3.MaxLength = 6
            Me.Columns.Add(Me.dcIS36Cod3)
            Me.dcIS36Sez4 = New DataColumn("IS36Sez4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS36Sez4)
            Me.dcIS36Cod4 = New DataColumn("IS36Cod4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS36Cod4.MaxLength = 6
            Me.Columns.Add(Me.dcIS36Cod4)
            Me.dcIS36Sez5 = New DataColumn("IS36Sez5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS36Sez5)
            Me.dcIS36Cod5 = New DataColumn("IS36Cod5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIS36Cod5.MaxLength = 6
            Me.Columns.Add(Me.dcIS36Cod5)
            ' Six _Ist columns follow, for IR22, IR23, IR24, IR26, IR27 and IR28. There is no
            ' IR25_Ist, so code that builds these names in a loop must skip 25.
            Me.dcIR22_Ist = New DataColumn("IR22_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR22_Ist)
            Me.dcIR23_Ist = New DataColumn("IR23_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR23_Ist)
            Me.dcIR24_Ist = New DataColumn("IR24_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR24_Ist)
            Me.dcIR26_Ist = New DataColumn("IR26_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR26_Ist)
            Me.dcIR27_Ist = New DataColumn("IR27_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR27_Ist)
            Me.dcIR28_Ist = New DataColumn("IR28_Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIR28_Ist)
            ' These three columns and the two that follow are independent Int64 values. No total
            ' is derived from them inside the table.
            Me.dcAltRegImposta = New DataColumn("AltRegImposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltRegImposta)
            Me.dcAltRegTotImpo = New DataColumn("AltRegTotImpo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltRegTotImpo)
            Me.dcAltRegAccoRid = New DataColumn("AltRegAccoRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltRegAccoRid)
            Me.dcTotAgevZFU = New DataColumn("TotAgevZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAgevZFU)
            Me.dcTotAgAccZFU = New DataColumn("TotAgAccZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAgAccZFU)
            ' The IS89 and IS90 columns are kept as separate Int64 values. IS90ValProd is not
            ' computed from the others.
            Me.dcIS89CompNeg = New DataColumn("IS89CompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS89CompNeg)
            Me.dcIS90ValProd = New DataColumn("IS90ValProd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90ValProd)
            Me.dcIS90PlusvEscl = New DataColumn("IS90PlusvEscl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90PlusvEscl)
            Me.dcIK20Residuo = New DataColumn("IK20Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK20Residuo)
            Me.dcIK24Residuo = New DataColumn("IK24Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK24Residuo)
            Me.dcIS90AgevAnniPrec = New DataColumn("IS90AgevAnniPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90AgevAnniPrec)
            ' IS97Totalec1 and IS97Totalec2 are followed by 21 numbered columns. The table does
            ' not sum the numbered columns into IS97Totalec2.
            Me.dcIS97Totalec1 = New DataColumn("IS97Totalec1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec1)
            Me.dcIS97Totalec2 = New DataColumn("IS97Totalec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2)
            ' The suffixes always have two digits, from _01 to _21. Code that reaches these
            ' columns by name must format the number to match, for example "IS97Totalec2_" &
            ' i.ToString("00") gives "IS97Totalec2_07" for 7. Without the padding the name would
            ' be "IS97Totalec2_7", which does not exist, and the lookup returns Nothing or fails.
            Me.dcIS97Totalec2_01 = New DataColumn("IS97Totalec2_01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_01)
            Me.dcIS97Totalec2_02 = New DataColumn("IS97Totalec2_02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_02)
            Me.dcIS97Totalec2_03 = New DataColumn("IS97Totalec2_03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_03)
            Me.dcIS97Totalec2_04 = New DataColumn("IS97Totalec2_04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_04)
            Me.dcIS97Totalec2_05 = New DataColumn("IS97Totalec2_05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_05)
            Me.dcIS97Totalec2_06 = New DataColumn("IS97Totalec2_06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_06)
            Me.dcIS97Totalec2_07 = New DataColumn("IS97Totalec2_07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_07)
            Me.dcIS97Totalec2_08 = New DataColumn("IS97Totalec2_08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_08)
            Me.dcIS97Totalec2_09 = New DataColumn("IS97Totalec2_09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_09)
            Me.dcIS97Totalec2_10 = New DataColumn("IS97Totalec2_10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_10)
            Me.dcIS97Totalec2_11 = New DataColumn("IS97Totalec2_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_11)
            Me.dcIS97Totalec2_12 = New DataColumn("IS97Totalec2_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_12)
            Me.dcIS97Totalec2_13 = New DataColumn("IS97Totalec2_13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_13)
            Me.dcIS97Totalec2_14 = New DataColumn("IS97Totalec2_14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_14)
            Me.dcIS97Totalec2_15 = New DataColumn("IS97Totalec2_15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_15)
            Me.dcIS97Totalec2_16 = New DataColumn("IS97Totalec2_16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_16)
            Me.dcIS97Totalec2_17 = New DataColumn("IS97Totalec2_17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_17)
            Me.dcIS97Totalec2_18 = New DataColumn("IS97Totalec2_18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_18)
            Me.dcIS97Totalec2_19 = New DataColumn("IS97Totalec2_19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_19)
            Me.dcIS97Totalec2_20 = New DataColumn("IS97Totalec2_20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_20)
            Me.dcIS97Totalec2_21 = New DataColumn("IS97Totalec2_21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS97Totalec2_21)
            ' UtiCreIrap and ModCompInt are Int16, so only whole numbers between -32768 and 32767
            ' are accepted.
            Me.dcUtiCreIrap = New DataColumn("UtiCreIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiCreIrap)
            Me.dcModCompInt = New DataColumn("ModCompInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModCompInt)
            Me.dcIS90RecTassPlusv = New DataColumn("IS90RecTassPlusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90RecTassPlusv)
            ' Each NumMod column in this table is Int16, while the NumRighi columns are Int64. A
            ' count above 32767 fits only in the latter.
            Me.dcNumModIS201 = New DataColumn("NumModIS201", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS201)
            Me.dcNumModIS202 = New DataColumn("NumModIS202", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS202)
            Me.dcTotImpSpetUlt = New DataColumn("TotImpSpetUlt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImpSpetUlt)
            Me.dcNumRighiProg = New DataColumn("NumRighiProg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighiProg)
            Me.dcNumRighiUlt = New DataColumn("NumRighiUlt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighiUlt)
            ' TipoAiuto is Int16, and CodAiuto and CodRegBase are short strings of 6 and 2
            ' characters. No lookup table or relation checks their values.
            Me.dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoAiuto)
            Me.dcCodAiuto = New DataColumn("CodAiuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAiuto.MaxLength = 6
            Me.Columns.Add(Me.dcCodAiuto)
            Me.dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRegBase.MaxLength = 2
            Me.Columns.Add(Me.dcCodRegBase)
            ' Quadro and TipoNorma are Int16. The parts that follow (Anno, Numero, Articolo,
            ' Comma_Num, Comma_Let) are stored as text, with Estensione and Comma_Est as Int16.
            Me.dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuadro)
            Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoNorma)
            ' Anno is text of at most 4 characters, not a number. That means "0021" and "21" are
            ' different values, and sorting is by characters: "999" sorts after "2020" because '9'
            ' comes after '2'.
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumero.MaxLength = 5
            Me.Columns.Add(Me.dcNumero)
            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            Me.Columns.Add(Me.dcArticolo)
            Me.dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEstensione)
            Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            Me.Columns.Add(Me.dcComma_Num)
            Me.dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcComma_Est)
            Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            Me.Columns.Add(Me.dcComma_Let)
            ' CodCar allows up to 20 characters and CodForGiu up to 2. Longer values are refused
            ' when assigned.
            Me.dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCar.MaxLength = 20
            Me.Columns.Add(Me.dcCodCar)
            Me.dcCodForGiu = New DataColumn("CodForGiu", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodForGiu.MaxLength = 2
            Me.Columns.Add(Me.dcCodForGiu)
            ' DimImpresa, Settore and TipoSIEG are Int16, with CodAtt as a 6-character string
            ' between them. None of these values is checked against a list.
            Me.dcDimImpresa = New DataColumn("DimImpresa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDimImpresa)
            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            Me.Columns.Add(Me.dcCodAtt)
            Me.dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSettore)
            Me.dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSIEG)
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImporto)
            ' DataIni and DataFin are 8-character strings rather than DateTime. The table neither
            ' checks their content nor verifies that DataFin is not earlier than DataIni.
            ' Comparisons between them are textual.
            Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            Me.Columns.Add(Me.dcDataIni)
            Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            Me.Columns.Add(Me.dcDataFin)
            Me.dcCodRegProg = New DataColumn("CodRegProg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRegProg.MaxLength = 2
            Me.Columns.Add(Me.dcCodRegProg)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Me.Columns.Add(Me.dcCodCom)
            ' TipologiaCosti is Int16 and CostiAgev Int64. IntAiuto, added next, is Decimal and so
            ' can keep a fractional value.
            Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipologiaCosti)
            Me.dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCostiAgev)
            Me.dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIntAiuto)
            Me.dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpAiutoSpet)
            ' Six fixed ParIva columns follow, each limited to 11 characters. A row can therefore
            ' hold at most six such values, and a 12-character entry in any of them is rejected.
            Me.dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            Me.Columns.Add(Me.dcParIva1)
            Me.dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            Me.Columns.Add(Me.dcParIva2)
            Me.dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            Me.Columns.Add(Me.dcParIva3)
            Me.dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            Me.Columns.Add(Me.dcParIva4)
            Me.dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            Me.Columns.Add(Me.dcParIva5)
            Me.dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            Me.Columns.Add(Me.dcParIva6)
            ' NumRighi1UltUnica is Int64 like the other NumRighi columns. The AliCampione column
            ' that follows is text of up to 6 characters, not a number.
            Me.dcNumRighi1UltUnica = New DataColumn("NumRighi1UltUnica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighi1UltUnica)
            Me.dcAliCampione = New DataColumn("AliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAliCampione.MaxLength = 6
            Me.Columns.Add(Me.dcAliCampione)
            ' ImpCampione, ImpCampioneUlt, TotAbbattimento and TotImpCampione are separate Int64
            ' values. The table does not derive the totals from the other columns.
            Me.dcImpCampione = New DataColumn("ImpCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpCampione)
            Me.dcImpCampioneUlt = New DataColumn("ImpCampioneUlt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpCampioneUlt)
            Me.dcTotAbbattimento = New DataColumn("TotAbbattimento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAbbattimento)
            Me.dcTotImpCampione = New DataColumn("TotImpCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImpCampione)
            Me.dcNumModIS210 = New DataColumn("NumModIS210", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS210)
            Me.dcNumRighi1UltIS210 = New DataColumn("NumRighi1UltIS210", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighi1UltIS210)
            ' IS90ValProdEsclDoc and IS90PlusvEsclDoc are distinct from IS90ValProd and
            ' IS90PlusvEscl added earlier. Both pairs exist side by side and are written
            ' independently.
            Me.dcIS90ValProdEsclDoc = New DataColumn("IS90ValProdEsclDoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90ValProdEsclDoc)
            Me.dcIS90PlusvEsclDoc = New DataColumn("IS90PlusvEsclDoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS90PlusvEsclDoc)
            Me.dcNumModIS211 = New DataColumn("NumModIS211", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS211)
            ' CodAliCampione is a 6-character string, the same limit as AliCampione, while
            ' ProdEuroCampione and ProdFranchiCampione after it are Int64. The paired Euro and
            ' Franchi columns here, and RipEuroCampione and RipFranchiCampione below, are not
            ' converted or linked by the table.
            Me.dcCodAliCampione = New DataColumn("CodAliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAliCampione.MaxLength = 6
            Me.Columns.Add(Me.dcCodAliCampione)
            Me.dcProdEuroCampione = New DataColumn("ProdEuroCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProdEuroCampione)
            Me.dcProdFranchiCampione = New DataColumn("ProdFranchiCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProdFranchiCampione)
            Me.dcNumRighi1UltIS211 = New DataColumn("NumRighi1UltIS211", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighi1UltIS211)
            Me.dcRipEuroCampione = New DataColumn("RipEuroCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipEuroCampione)
            Me.dcRipFranchiCampione = New DataColumn("RipFranchiCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipFranchiCampione)
            Me.dcIS220Residuo = New DataColumn("IS220Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIS220Residuo)
            ' CredImpAllogSoc and CredRipAllogSoc are Int64. As with the other amounts, only whole
            ' values are stored and no relation between the two is enforced.
            Me.dcCredImpAllogSoc = New DataColumn("CredImpAllogSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredImpAllogSoc)
            Me.dcCredRipAllogSoc = New DataColumn("CredRipAllogSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredRipAllogSoc)
            Me.dcNumModIS231 = New DataColumn("NumModIS231", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS231)
            ' AmmCompVerCOVID and AmmCompCOVID_RIP231 are separate Int64 columns, with the
            ' 17-character string NumRifTransf between them.
            Me.dcAmmCompVerCOVID = New DataColumn("AmmCompVerCOVID", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmCompVerCOVID)
            Me.dcNumRifTransf = New DataColumn("NumRifTransf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumRifTransf.MaxLength = 17
            Me.Columns.Add(Me.dcNumRifTransf)
            Me.dcAmmCompCOVID_RIP231 = New DataColumn("AmmCompCOVID_RIP231", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAmmCompCOVID_RIP231)
            ' TotImpDebVersF24 and TotImpDebVersTes are independent Int64 totals. The table does
            ' not compute them from other columns.
            Me.dcTotImpDebVersF24 = New DataColumn("TotImpDebVersF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImpDebVersF24)
            Me.dcTotImpDebVersTes = New DataColumn("TotImpDebVersTes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotImpDebVersTes)
            Me.dcNumModIS240 = New DataColumn("NumModIS240", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModIS240)
            Me.dcNumRighiMeccFront = New DataColumn("NumRighiMeccFront", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRighiMeccFront)
            ' IK19PatentBox is added here, far from the other IK19 columns. It therefore has a
            ' much higher ordinal than IK19c2 and IK19c3, even though the names are close.
            Me.dcIK19PatentBox = New DataColumn("IK19PatentBox", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcIK19PatentBox)
            ' AssImpUnica is one character of text, like the other single-character columns. Any
            ' character passes and nothing restricts the allowed values.
            Me.dcAssImpUnica = New DataColumn("AssImpUnica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAssImpUnica.MaxLength = 1
            Me.Columns.Add(Me.dcAssImpUnica)
            ' Sys_NumArc has no "PK" tag, yet it is the third column of the primary key created at
            ' the end. For that reason it becomes non-nullable once the constraint is added.
            ' Rows.Find on this table takes three values in the order ChiavePadre, ChiaveCustom,
            ' Sys_NumArc.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is an Int32 numbered by the table itself. It is not part of any
            ' constraint, so the table does not stop two rows from carrying the same value when it
            ' is assigned explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False makes Sys_Identity mandatory. The auto-increment below fills it,
            ' so rows created through NewRow never leave it empty.
            Me.dcSys_Identity.AllowDBNull = False
            ' The number is taken when a row is created with NewRow, so a row that is created and
            ' then discarded still uses up a value. If three rows are created and only the first
            ' and third are added, the table holds 1 and 3.
            Me.dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row created gets 1, the next 2, and so on. The
            ' Int32 type caps the sequence at 2147483647.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is Int32 and mandatory, but it has no default and no auto-increment. The
            ' caller must set it before the row is added to the table; otherwise the add is
            ' refused with an exception because the column does not allow nulls.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False

            ' Being added last, Sys_NumDic gets the highest ordinal, one after Sys_Identity. New
            ' columns appended after this line leave every existing ordinal unchanged.
            Me.Columns.Add(Me.dcSys_NumDic)


            ' Passing True makes this constraint the table's primary key, so its three columns
            ' become non-nullable and Rows.Find expects three values in this order. It must follow
            ' the Columns.Add calls because every column it names has to belong to this table.
            ' With constraints enforced, adding a second row whose ChiavePadre, ChiaveCustom and
            ' Sys_NumArc all equal those of an existing row throws an exception. Changing only
            ' Sys_NumArc, for example from "001" to "002", makes the row distinct and it is
            ' accepted.
            Me.Constraints.Add( _
                        New UniqueConstraint("Uqc760_049", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub 'InitClass

    End Class 'DataTable


#End Region

End Class 'DataSet
