' Builds a typed ADO.NET dataset with one table of String, Int16, Long and Integer columns, plus a
' typed row class whose properties read and write those columns through inherited helpers. On
' normal construction the dataset's InitClass creates the table, and the table's own constructor
' builds every column and the five-column unique key. After Clone or deserialization the schema
' comes from elsewhere, so the two InitVars methods must run to rebind the cached table and column
' fields by name. Rows are created through NewRow, which the table routes to the typed row class,
' and each row keeps a reference to its table so its accessors can reach the column objects.
' Several Int16 setters check the value against a fixed pipe-separated list and show a message box
' instead of storing a value that is not on it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

       
''' <summary>
''' Typed dataset holding the single table 760_139. Bridator name, tables and constraints come from
''' InitClass on normal construction, or from the serialized schema in the deserialization
''' constructor. Code that reads the table goes through the _760_139 property, which is bound in
''' InitVars.
''' </summary>
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_139 
	Inherits DataSetBase
	
	'' Definizione dataTable e dataRow
	<DebuggerStepThrough()>  _
	Public Class _760_139DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Friend, so only code in the same assembly can build the table, and the dataset's
		''' InitClass is the caller shown. InitClass runs right after the base constructor, so all
		''' columns and the unique key already exist before the inherited settings below are
		''' assigned. Creating a second instance gives a separate table with its own column objects,
		''' and none of them are shared with another table.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_139")
			InitClass()
               ' These five inherited members get exactly the same values here as in the other
               ' constructor, so a table built from code and one rebuilt during deserialization
               ' carry identical settings. How the base class uses them is decided outside this
               ' class, so they are only assigned here and never read.
               NomeDatabase = "BNSTUDIO-2023"
               YearForDbUnico = "2023"
               Schema = ""
               OrdineAggiornamento = 0
               ProgramNs = "lannodor"
		End Sub
		
		''' <summary>
		''' Only the name of the given table is used: no columns, constraints or rows are copied,
		''' and InitClass is not called. The new table therefore starts with no columns at all. It
		''' depends on the dataset's deserialization constructor, which merges the schema into it
		''' and then calls InitVars. Used on its own, every column field stays Nothing and any typed
		''' row accessor would fail when it dereferences one.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
               NomeDatabase = "BNSTUDIO-2023"
               YearForDbUnico = "2023"
               Schema = ""
               OrdineAggiornamento = 0
               ProgramNs = "lannodor"
		End Sub
		
		''' <summary>
		''' Binds each column field by looking the column up by name in the table's current Columns
		''' collection. This is needed whenever the columns were not created by InitClass, which
		''' happens after Clone and after the schema is merged during deserialization. A name
		''' missing from the collection leaves its field Nothing without raising an error, so
		''' renaming a column means changing it here, in InitClass and in the matching row accessor
		''' together.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = Columns("FLAG")
			dcDatVar = Columns("DatVar")
			dcOraVar = Columns("OraVar")
			dcFlagEdit = Columns("FlagEdit")
			dcChiavePadreDic = Columns("ChiavePadreDic")
			dcChiavePadreCustom = Columns("ChiavePadreCustom")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcCalcolo = Columns("Calcolo")
			dcS150Anno = Columns("S150Anno")
			dcS150Tipo = Columns("S150Tipo")
			dcS150CodFis = Columns("S150CodFis")
			dcS150ImpSpesa = Columns("S150ImpSpesa")
			dcS150SpesaSost = Columns("S150SpesaSost")
			dcS150Detrazione = Columns("S150Detrazione")
			dcS150Rata = Columns("S150Rata")
			dcS150ImpRata = Columns("S150ImpRata")
			dcS150OrdImm = Columns("S150OrdImm")
			dcIdImmobile = Columns("IdImmobile")
			dcIdFabbricato = Columns("IdFabbricato")
			dcS153Condominio = Columns("S153Condominio")
			dcS153CodCom = Columns("S153CodCom")
			dcS153FlagLoc = Columns("S153FlagLoc")
			dcS153TU = Columns("S153TU")
			dcS153SezUrb = Columns("S153SezUrb")
			dcS153Foglio = Columns("S153Foglio")
			dcS153Part1 = Columns("S153Part1")
			dcS153Part2 = Columns("S153Part2")
			dcS153Sub = Columns("S153Sub")
			dcS155Condominio = Columns("S155Condominio")
			dcS155Data = Columns("S155Data")
			dcS155Serie = Columns("S155Serie")
			dcS155Numero = Columns("S155Numero")
			dcS155Sottonumero = Columns("S155Sottonumero")
			dcS155CodUff_Acc = Columns("S155CodUff_Acc")
			dcS155Data_Acc = Columns("S155Data_Acc")
			dcS155Numero_Acc = Columns("S155Numero_Acc")
			dcS155ProFis_Acc = Columns("S155ProFis_Acc")
			dcS151Anno = Columns("S151Anno")
			dcS151Tipo = Columns("S151Tipo")
			dcS151CodFis = Columns("S151CodFis")
			dcS151ImpSpesa = Columns("S151ImpSpesa")
			dcS151SpesaSost = Columns("S151SpesaSost")
			dcS151Detrazione = Columns("S151Detrazione")
			dcS151Rata = Columns("S151Rata")
			dcS151ImpRata = Columns("S151ImpRata")
			dcS151OrdImm = Columns("S151OrdImm")
			dcIdImmobile_1 = Columns("IdImmobile_1")
			dcIdFabbricato_1 = Columns("IdFabbricato_1")
			dcS153Condominio_1 = Columns("S153Condominio_1")
			dcS153CodCom_1 = Columns("S153CodCom_1")
			dcS153FlagLoc_1 = Columns("S153FlagLoc_1")
			dcS153TU_1 = Columns("S153TU_1")
			dcS153SezUrb_1 = Columns("S153SezUrb_1")
			dcS153Foglio_1 = Columns("S153Foglio_1")
			dcS153Part1_1 = Columns("S153Part1_1")
			dcS153Part2_1 = Columns("S153Part2_1")
			dcS153Sub_1 = Columns("S153Sub_1")
			dcS155Condominio_1 = Columns("S155Condominio_1")
			dcS155Data_1 = Columns("S155Data_1")
			dcS155Serie_1 = Columns("S155Serie_1")
			dcS155Numero_1 = Columns("S155Numero_1")
			dcS155Sottonumero_1 = Columns("S155Sottonumero_1")
			dcS155CodUff_Acc_1 = Columns("S155CodUff_Acc_1")
			dcS155Data_Acc_1 = Columns("S155Data_Acc_1")
			dcS155Numero_Acc_1 = Columns("S155Numero_Acc_1")
			dcS155ProFis_Acc_1 = Columns("S155ProFis_Acc_1")
			dcS150NoConvRate = Columns("S150NoConvRate")
			dcS151NoConvRate = Columns("S151NoConvRate")
			dcSys_NumArc = Columns("Sys_NumArc")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_NumDic = Columns("Sys_NumDic")
		End Sub
		
		''' <summary>
		''' Builds the columns in a fixed order, which sets each column's ordinal. The unique
		''' key is added last because all of bridator columns must already belong to the table.
		''' </summary>
		Private Sub InitClass()
			' Every column is element-mapped with no expression. String columns get a MaxLength,
			' so assigning a longer text raises an ArgumentException at the moment of assignment.
			' For example, FLAG allows one character: "A" is stored, while "AB" is refused. The
			' order of the Add calls fixes each column's ordinal, so code that reads columns by
			' position depends on this sequence.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" entry is only metadata kept in ExtendedProperties, and DataTable itself
			' ignores it. Only ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry it, while
			' the real key built at the end of this method also covers Sys_NumArc and
			' Sys_Identity. Extended properties are written into the XML schema, so they survive
			' the schema text used by the deserialization constructor.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)
			' Calcolo is stored as Int16. Its typed setter admits only 0 or 1, but that check
			' lives in the row class, so values written through the untyped row indexer or brought
			' in by Merge are stored without it.
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcCalcolo)
			dcS150Anno = New DataColumn("S150Anno", GetType(String), Nothing, MappingType.Element)
			dcS150Anno.MaxLength = 4
			Columns.Add(dcS150Anno)
			' S150Tipo is Int16 and its typed setter accepts 0 through 13. S151Tipo, created later
			' in the same pattern, has the identical list. As with Calcolo, the column itself
			' places no range on the value.
			dcS150Tipo = New DataColumn("S150Tipo", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS150Tipo)
			dcS150CodFis = New DataColumn("S150CodFis", GetType(String), Nothing, MappingType.Element)
			dcS150CodFis.MaxLength = 16
			Columns.Add(dcS150CodFis)
			' Long columns have two typed getters in the row class: one without arguments and one
			' taking a Boolean that is passed on to GetFieldlong. Only the form without arguments
			' can be written.
			dcS150ImpSpesa = New DataColumn("S150ImpSpesa", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcS150ImpSpesa)
			dcS150SpesaSost = New DataColumn("S150SpesaSost", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcS150SpesaSost)
			dcS150Detrazione = New DataColumn("S150Detrazione", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcS150Detrazione)
			dcS150Rata = New DataColumn("S150Rata", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS150Rata)
			dcS150ImpRata = New DataColumn("S150ImpRata", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcS150ImpRata)
			dcS150OrdImm = New DataColumn("S150OrdImm", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS150OrdImm)
			' IdImmobile is a Long with no length limit, while IdFabbricato next to it is a String
			' of up to 47 characters. The same pair appears again later with the _1 suffix.
			dcIdImmobile = New DataColumn("IdImmobile", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcIdImmobile)
			dcIdFabbricato = New DataColumn("IdFabbricato", GetType(String), Nothing, MappingType.Element)
			dcIdFabbricato.MaxLength = 47
			Columns.Add(dcIdFabbricato)
			dcS153Condominio = New DataColumn("S153Condominio", GetType(String), Nothing, MappingType.Element)
			dcS153Condominio.MaxLength = 1
			Columns.Add(dcS153Condominio)
			dcS153CodCom = New DataColumn("S153CodCom", GetType(String), Nothing, MappingType.Element)
			dcS153CodCom.MaxLength = 4
			Columns.Add(dcS153CodCom)
			dcS153FlagLoc = New DataColumn("S153FlagLoc", GetType(String), Nothing, MappingType.Element)
			dcS153FlagLoc.MaxLength = 1
			Columns.Add(dcS153FlagLoc)
			dcS153TU = New DataColumn("S153TU", GetType(System.Int16), Nothing, MappingType.Element)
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
			dcS155Condominio = New DataColumn("S155Condominio", GetType(String), Nothing, MappingType.Element)
			dcS155Condominio.MaxLength = 1
			Columns.Add(dcS155Condominio)
			dcS155Data = New DataColumn("S155Data", GetType(String), Nothing, MappingType.Element)
			dcS155Data.MaxLength = 8
			Columns.Add(dcS155Data)
			' S155Serie is Int16, and its typed setter accepts only 0 through 5. The neighbouring
			' S155 string columns have limits of 3 to 9 characters.
			dcS155Serie = New DataColumn("S155Serie", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS155Serie)
			dcS155Numero = New DataColumn("S155Numero", GetType(String), Nothing, MappingType.Element)
			dcS155Numero.MaxLength = 6
			Columns.Add(dcS155Numero)
			dcS155Sottonumero = New DataColumn("S155Sottonumero", GetType(String), Nothing, MappingType.Element)
			dcS155Sottonumero.MaxLength = 3
			Columns.Add(dcS155Sottonumero)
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
			' The columns from S151Anno through S155ProFis_Acc_1 repeat the block from S150Anno
			' through S155ProFis_Acc with the same types and lengths, column for column. The
			' second copy is marked by the S151 prefix or a _1 suffix. For example, IdFabbricato
			' and IdFabbricato_1 both allow 47 characters, and S155Numero_Acc and S155Numero_Acc_1
			' both allow 9.
			dcS151Anno = New DataColumn("S151Anno", GetType(String), Nothing, MappingType.Element)
			dcS151Anno.MaxLength = 4
			Columns.Add(dcS151Anno)
			dcS151Tipo = New DataColumn("S151Tipo", GetType(System.Int16), Nothing, MappingType.Element)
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
			dcS151Rata = New DataColumn("S151Rata", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS151Rata)
			dcS151ImpRata = New DataColumn("S151ImpRata", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcS151ImpRata)
			dcS151OrdImm = New DataColumn("S151OrdImm", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS151OrdImm)
			dcIdImmobile_1 = New DataColumn("IdImmobile_1", GetType(Long), Nothing, MappingType.Element)
			Columns.Add(dcIdImmobile_1)
			dcIdFabbricato_1 = New DataColumn("IdFabbricato_1", GetType(String), Nothing, MappingType.Element)
			dcIdFabbricato_1.MaxLength = 47
			Columns.Add(dcIdFabbricato_1)
			dcS153Condominio_1 = New DataColumn("S153Condominio_1", GetType(String), Nothing, MappingType.Element)
			dcS153Condominio_1.MaxLength = 1
			Columns.Add(dcS153Condominio_1)
			dcS153CodCom_1 = New DataColumn("S153CodCom_1", GetType(String), Nothing, MappingType.Element)
			dcS153CodCom_1.MaxLength = 4
			Columns.Add(dcS153CodCom_1)
			dcS153FlagLoc_1 = New DataColumn("S153FlagLoc_1", GetType(String), Nothing, MappingType.Element)
			dcS153FlagLoc_1.MaxLength = 1
			Columns.Add(dcS153FlagLoc_1)
			dcS153TU_1 = New DataColumn("S153TU_1", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS153TU_1)
			dcS153SezUrb_1 = New DataColumn("S153SezUrb_1", GetType(String), Nothing, MappingType.Element)
			dcS153SezUrb_1.MaxLength = 3
			Columns.Add(dcS153SezUrb_1)
			dcS153Foglio_1 = New DataColumn("S153Foglio_1", GetType(String), Nothing, MappingType.Element)
			dcS153Foglio_1.MaxLength = 5
			Columns.Add(dcS153Foglio_1)
			dcS153Part1_1 = New DataColumn("S153Part1_1", GetType(String), Nothing, MappingType.Element)
			dcS153Part1_1.MaxLength = 5
			Columns.Add(dcS153Part1_1)
			dcS153Part2_1 = New DataColumn("S153Part2_1", GetType(String), Nothing, MappingType.Element)
			dcS153Part2_1.MaxLength = 4
			Columns.Add(dcS153Part2_1)
			dcS153Sub_1 = New DataColumn("S153Sub_1", GetType(String), Nothing, MappingType.Element)
			dcS153Sub_1.MaxLength = 4
			Columns.Add(dcS153Sub_1)
			dcS155Condominio_1 = New DataColumn("S155Condominio_1", GetType(String), Nothing, MappingType.Element)
			dcS155Condominio_1.MaxLength = 1
			Columns.Add(dcS155Condominio_1)
			dcS155Data_1 = New DataColumn("S155Data_1", GetType(String), Nothing, MappingType.Element)
			dcS155Data_1.MaxLength = 8
			Columns.Add(dcS155Data_1)
			dcS155Serie_1 = New DataColumn("S155Serie_1", GetType(System.Int16), Nothing, MappingType.Element)
			Columns.Add(dcS155Serie_1)
			dcS155Numero_1 = New DataColumn("S155Numero_1", GetType(String), Nothing, MappingType.Element)
			dcS155Numero_1.MaxLength = 6
			Columns.Add(dcS155Numero_1)
			dcS155Sottonumero_1 = New DataColumn("S155Sottonumero_1", GetType(String), Nothing, MappingType.Element)
			dcS155Sottonumero_1.MaxLength = 3
			Columns.Add(dcS155Sottonumero_1)
			dcS155CodUff_Acc_1 = New DataColumn("S155CodUff_Acc_1", GetType(String), Nothing, MappingType.Element)
			dcS155CodUff_Acc_1.MaxLength = 3
			Columns.Add(dcS155CodUff_Acc_1)
			dcS155Data_Acc_1 = New DataColumn("S155Data_Acc_1", GetType(String), Nothing, MappingType.Element)
			dcS155Data_Acc_1.MaxLength = 8
			Columns.Add(dcS155Data_Acc_1)
			dcS155Numero_Acc_1 = New DataColumn("S155Numero_Acc_1", GetType(String), Nothing, MappingType.Element)
			dcS155Numero_Acc_1.MaxLength = 9
			Columns.Add(dcS155Numero_Acc_1)
			dcS155ProFis_Acc_1 = New DataColumn("S155ProFis_Acc_1", GetType(String), Nothing, MappingType.Element)
			dcS155ProFis_Acc_1.MaxLength = 2
			Columns.Add(dcS155ProFis_Acc_1)
			dcS150NoConvRate = New DataColumn("S150NoConvRate", GetType(String), Nothing, MappingType.Element)
			dcS150NoConvRate.MaxLength = 1
			Columns.Add(dcS150NoConvRate)
			dcS151NoConvRate = New DataColumn("S151NoConvRate", GetType(String), Nothing, MappingType.Element)
			dcS151NoConvRate.MaxLength = 1
			Columns.Add(dcS151NoConvRate)
			' Sys_NumArc is a three-character string and the fourth column of the unique key. Its
			' MaxLength means that a longer value fails on assignment, before any key check is
			' made.
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)
			' AutoIncrement assigns a value to each row this table creates: with seed 1 and step
			' 1, the first new row gets 1, the next 2, and so on. AllowDBNull false keeps the
			' column from holding DBNull. Because the column is also the last part of the unique
			' key, rows created locally with the other four key values equal still differ on it.
			' Writing an explicit value through the row setter replaces the generated one.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
			dcSys_Identity.AllowDBNull = false
			dcSys_Identity.AutoIncrement = true
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			' Sys_NumDic is non-nullable, with no default and no auto increment. With constraints
			' enforced, as the dataset's InitClass sets them, a row still holding DBNull here
			' cannot be added to the table. Callers must set it before Add_760_139Row.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
			dcSys_NumDic.AllowDBNull = false
			Columns.Add(dcSys_NumDic)
			' Unique constraint flagged as primary key over five columns, in this order. Being
			' the primary key makes these columns non-nullable and enables Rows.Find. With
			' EnforceConstraints on, a row repeating all five values raises a
			' ConstraintException. FindByKey must pass bridator values in this same order.
			Constraints.Add("Uqc760_139", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, true)
		End Sub
		
		
		
		'' Definizione colonne del database
		Private dcFLAG As DataColumn
		''' <summary>
		''' Each field caches one DataColumn of this table. InitClass assigns the fields on normal
		''' construction, and InitVars assigns them after Clone or schema merge. The public Column
		''' properties and every row accessor read columns only through these fields, never by name.
		''' </summary>
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalcolo As DataColumn
		Private dcS150Anno As DataColumn
		Private dcS150Tipo As DataColumn
		Private dcS150CodFis As DataColumn
		Private dcS150ImpSpesa As DataColumn
		Private dcS150SpesaSost As DataColumn
		Private dcS150Detrazione As DataColumn
		Private dcS150Rata As DataColumn
		Private dcS150ImpRata As DataColumn
		Private dcS150OrdImm As DataColumn
		Private dcIdImmobile As DataColumn
		Private dcIdFabbricato As DataColumn
		Private dcS153Condominio As DataColumn
		Private dcS153CodCom As DataColumn
		Private dcS153FlagLoc As DataColumn
		Private dcS153TU As DataColumn
		Private dcS153SezUrb As DataColumn
		Private dcS153Foglio As DataColumn
		Private dcS153Part1 As DataColumn
		Private dcS153Part2 As DataColumn
		Private dcS153Sub As DataColumn
		Private dcS155Condominio As DataColumn
		Private dcS155Data As DataColumn
		Private dcS155Serie As DataColumn
		Private dcS155Numero As DataColumn
		Private dcS155Sottonumero As DataColumn
		Private dcS155CodUff_Acc As DataColumn
		Private dcS155Data_Acc As DataColumn
		Private dcS155Numero_Acc As DataColumn
		Private dcS155ProFis_Acc As DataColumn
		Private dcS151Anno As DataColumn
		Private dcS151Tipo As DataColumn
		Private dcS151CodFis As DataColumn
		Private dcS151ImpSpesa As DataColumn
		Private dcS151SpesaSost As DataColumn
		Private dcS151Detrazione As DataColumn
		Private dcS151Rata As DataColumn
		Private dcS151ImpRata As DataColumn
		Private dcS151OrdImm As DataColumn
		Private dcIdImmobile_1 As DataColumn
		Private dcIdFabbricato_1 As DataColumn
		Private dcS153Condominio_1 As DataColumn
		Private dcS153CodCom_1 As DataColumn
		Private dcS153FlagLoc_1 As DataColumn
		Private dcS153TU_1 As DataColumn
		Private dcS153SezUrb_1 As DataColumn
		Private dcS153Foglio_1 As DataColumn
		Private dcS153Part1_1 As DataColumn
		Private dcS153Part2_1 As DataColumn
		Private dcS153Sub_1 As DataColumn
		Private dcS155Condominio_1 As DataColumn
		Private dcS155Data_1 As DataColumn
		Private dcS155Serie_1 As DataColumn
		Private dcS155Numero_1 As DataColumn
		Private dcS155Sottonumero_1 As DataColumn
		Private dcS155CodUff_Acc_1 As DataColumn
		Private dcS155Data_Acc_1 As DataColumn
		Private dcS155Numero_Acc_1 As DataColumn
		Private dcS155ProFis_Acc_1 As DataColumn
		Private dcS150NoConvRate As DataColumn
		Private dcS151NoConvRate As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		
		
		
		''' <summary>
		''' Each Column property hands out the cached DataColumn, so it returns Nothing until
		''' InitClass or InitVars has bound it. Callers can pass the result to the row indexer,
		''' Compute or a DataView sort without spelling out column names.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return dcFLAG
			End Get
		End Property
		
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
		''' This is the first of the five key columns, and FindByKey expects its value first. The
		''' getters of the other key columns follow the same pattern.
		''' </summary>
		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return dcChiavePadreDic
			End Get
		End Property
		
		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return dcChiavePadreCustom
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return dcCalcolo
			End Get
		End Property
		
		Public ReadOnly Property S150AnnoColumn() As DataColumn
			Get
				Return dcS150Anno
			End Get
		End Property
		
		Public ReadOnly Property S150TipoColumn() As DataColumn
			Get
				Return dcS150Tipo
			End Get
		End Property
		
		Public ReadOnly Property S150CodFisColumn() As DataColumn
			Get
				Return dcS150CodFis
			End Get
		End Property
		
		Public ReadOnly Property S150ImpSpesaColumn() As DataColumn
			Get
				Return dcS150ImpSpesa
			End Get
		End Property
		
		Public ReadOnly Property S150SpesaSostColumn() As DataColumn
			Get
				Return dcS150SpesaSost
			End Get
		End Property
		
		Public ReadOnly Property S150DetrazioneColumn() As DataColumn
			Get
				Return dcS150Detrazione
			End Get
		End Property
		
		Public ReadOnly Property S150RataColumn() As DataColumn
			Get
				Return dcS150Rata
			End Get
		End Property
		
		Public ReadOnly Property S150ImpRataColumn() As DataColumn
			Get
				Return dcS150ImpRata
			End Get
		End Property
		
		Public ReadOnly Property S150OrdImmColumn() As DataColumn
			Get
				Return dcS150OrdImm
			End Get
		End Property
		
		Public ReadOnly Property IdImmobileColumn() As DataColumn
			Get
				Return dcIdImmobile
			End Get
		End Property
		
		Public ReadOnly Property IdFabbricatoColumn() As DataColumn
			Get
				Return dcIdFabbricato
			End Get
		End Property
		
		Public ReadOnly Property S153CondominioColumn() As DataColumn
			Get
				Return dcS153Condominio
			End Get
		End Property
		
		Public ReadOnly Property S153CodComColumn() As DataColumn
			Get
				Return dcS153CodCom
			End Get
		End Property
		
		Public ReadOnly Property S153FlagLocColumn() As DataColumn
			Get
				Return dcS153FlagLoc
			End Get
		End Property
		
		Public ReadOnly Property S153TUColumn() As DataColumn
			Get
				Return dcS153TU
			End Get
		End Property
		
		Public ReadOnly Property S153SezUrbColumn() As DataColumn
			Get
				Return dcS153SezUrb
			End Get
		End Property
		
		Public ReadOnly Property S153FoglioColumn() As DataColumn
			Get
				Return dcS153Foglio
			End Get
		End Property
		
		Public ReadOnly Property S153Part1Column() As DataColumn
			Get
				Return dcS153Part1
			End Get
		End Property
		
		Public ReadOnly Property S153Part2Column() As DataColumn
			Get
				Return dcS153Part2
			End Get
		End Property
		
		Public ReadOnly Property S153SubColumn() As DataColumn
			Get
				Return dcS153Sub
			End Get
		End Property
		
		Public ReadOnly Property S155CondominioColumn() As DataColumn
			Get
				Return dcS155Condominio
			End Get
		End Property
		
		Public ReadOnly Property S155DataColumn() As DataColumn
			Get
				Return dcS155Data
			End Get
		End Property
		
		Public ReadOnly Property S155SerieColumn() As DataColumn
			Get
				Return dcS155Serie
			End Get
		End Property
		
		Public ReadOnly Property S155NumeroColumn() As DataColumn
			Get
				Return dcS155Numero
			End Get
		End Property
		
		Public ReadOnly Property S155SottonumeroColumn() As DataColumn
			Get
				Return dcS155Sottonumero
			End Get
		End Property
		
		Public ReadOnly Property S155CodUff_AccColumn() As DataColumn
			Get
				Return dcS155CodUff_Acc
			End Get
		End Property
		
		Public ReadOnly Property S155Data_AccColumn() As DataColumn
			Get
				Return dcS155Data_Acc
			End Get
		End Property
		
		Public ReadOnly Property S155Numero_AccColumn() As DataColumn
			Get
				Return dcS155Numero_Acc
			End Get
		End Property
		
		Public ReadOnly Property S155ProFis_AccColumn() As DataColumn
			Get
				Return dcS155ProFis_Acc
			End Get
		End Property
		
		Public ReadOnly Property S151AnnoColumn() As DataColumn
			Get
				Return dcS151Anno
			End Get
		End Property
		
		Public ReadOnly Property S151TipoColumn() As DataColumn
			Get
				Return dcS151Tipo
			End Get
		End Property
		
		Public ReadOnly Property S151CodFisColumn() As DataColumn
			Get
				Return dcS151CodFis
			End Get
		End Property
		
		Public ReadOnly Property S151ImpSpesaColumn() As DataColumn
			Get
				Return dcS151ImpSpesa
			End Get
		End Property
		
		Public ReadOnly Property S151SpesaSostColumn() As DataColumn
			Get
				Return dcS151SpesaSost
			End Get
		End Property
		
		Public ReadOnly Property S151DetrazioneColumn() As DataColumn
			Get
				Return dcS151Detrazione
			End Get
		End Property
		
		Public ReadOnly Property S151RataColumn() As DataColumn
			Get
				Return dcS151Rata
			End Get
		End Property
		
		Public ReadOnly Property S151ImpRataColumn() As DataColumn
			Get
				Return dcS151ImpRata
			End Get
		End Property
		
		Public ReadOnly Property S151OrdImmColumn() As DataColumn
			Get
				Return dcS151OrdImm
			End Get
		End Property
		
		Public ReadOnly Property IdImmobile_1Column() As DataColumn
			Get
				Return dcIdImmobile_1
			End Get
		End Property
		
		Public ReadOnly Property IdFabbricato_1Column() As DataColumn
			Get
				Return dcIdFabbricato_1
			End Get
		End Property
		
		Public ReadOnly Property S153Condominio_1Column() As DataColumn
			Get
				Return dcS153Condominio_1
			End Get
		End Property
		
		Public ReadOnly Property S153CodCom_1Column() As DataColumn
			Get
				Return dcS153CodCom_1
			End Get
		End Property
		
		Public ReadOnly Property S153FlagLoc_1Column() As DataColumn
			Get
				Return dcS153FlagLoc_1
			End Get
		End Property
		
		Public ReadOnly Property S153TU_1Column() As DataColumn
			Get
				Return dcS153TU_1
			End Get
		End Property
		
		Public ReadOnly Property S153SezUrb_1Column() As DataColumn
			Get
				Return dcS153SezUrb_1
			End Get
		End Property
		
		Public ReadOnly Property S153Foglio_1Column() As DataColumn
			Get
				Return dcS153Foglio_1
			End Get
		End Property
		
		Public ReadOnly Property S153Part1_1Column() As DataColumn
			Get
				Return dcS153Part1_1
			End Get
		End Property
		
		Public ReadOnly Property S153Part2_1Column() As DataColumn
			Get
				Return dcS153Part2_1
			End Get
		End Property
		
		Public ReadOnly Property S153Sub_1Column() As DataColumn
			Get
				Return dcS153Sub_1
			End Get
		End Property
		
		Public ReadOnly Property S155Condominio_1Column() As DataColumn
			Get
				Return dcS155Condominio_1
			End Get
		End Property
		
		Public ReadOnly Property S155Data_1Column() As DataColumn
			Get
				Return dcS155Data_1
			End Get
		End Property
		
		Public ReadOnly Property S155Serie_1Column() As DataColumn
			Get
				Return dcS155Serie_1
			End Get
		End Property
		
		Public ReadOnly Property S155Numero_1Column() As DataColumn
			Get
				Return dcS155Numero_1
			End Get
		End Property
		
		Public ReadOnly Property S155Sottonumero_1Column() As DataColumn
			Get
				Return dcS155Sottonumero_1
			End Get
		End Property
		
		Public ReadOnly Property S155CodUff_Acc_1Column() As DataColumn
			Get
				Return dcS155CodUff_Acc_1
			End Get
		End Property
		
		Public ReadOnly Property S155Data_Acc_1Column() As DataColumn
			Get
				Return dcS155Data_Acc_1
			End Get
		End Property
		
		Public ReadOnly Property S155Numero_Acc_1Column() As DataColumn
			Get
				Return dcS155Numero_Acc_1
			End Get
		End Property
		
		Public ReadOnly Property S155ProFis_Acc_1Column() As DataColumn
			Get
				Return dcS155ProFis_Acc_1
			End Get
		End Property
		
		Public ReadOnly Property S150NoConvRateColumn() As DataColumn
			Get
				Return dcS150NoConvRate
			End Get
		End Property
		
		Public ReadOnly Property S151NoConvRateColumn() As DataColumn
			Get
				Return dcS151NoConvRate
			End Get
		End Property
		
		''' <summary>
		''' Sys_NumArc, Sys_Identity and Sys_NumDic are the last three columns created, and the
		''' first two of them close the unique key.
		''' </summary>
		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return dcSys_NumArc
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return dcSys_NumDic
			End Get
		End Property
		
		
		'' Gestione indici ed altro
		Public ReadOnly Property Count() As Integer
			Get
				' Rows.Count includes rows in Deleted state, because Rows keeps them until
				' AcceptChanges. Remove_760_139Row, by contrast, takes a row out at once, so it
				' lowers the count immediately.
				Return Rows.Count
			End Get
		End Property
		
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_139Row
			Get
				' The index is a position in Rows and counts deleted rows too. An index outside 0
				' to Count-1 raises an IndexOutOfRangeException. The cast holds because
				' NewRowFromBuilder builds this table's rows as _760_139Row.
				Return CType(Rows(index),_760_139Row)
			End Get
		End Property
		
		''' <summary>
		''' The copy carries schema only, not rows. InitVars then points the copy's column
		''' fields at bridator own columns instead of those of the source table.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim dtCloned As _760_139DataTable
			' DataTable.Clone creates a new instance of this same type and copies structure only,
			' so the cast to the typed table succeeds and the copy has no rows.
			dtCloned = CType(MyBase.Clone,_760_139DataTable)
			dtCloned.InitVars
			Return dtCloned
		End Function
		
		Public Function New_760_139Row() As _760_139Row
			' NewRow routes through NewRowFromBuilder, so the cast holds. The returned row is
			' detached: it already carries its generated Sys_Identity, but it is not part of Rows,
			' Count or FindByKey until Add_760_139Row is called.
			Return CType(NewRow,_760_139Row)
		End Function
		
		Public Sub Remove_760_139Row(ByVal row As _760_139Row)
			' Rows.Remove takes the row out immediately instead of marking it Deleted, so no
			' pending deletion stays in the table's change set. Calling Delete on the row keeps
			' one. Passing a row that is not in this table raises an exception.
			Rows.Remove(row)
		End Sub
		
		Public Sub Add_760_139Row(ByVal row As _760_139Row)
			' The row should come from New_760_139Row of this same table and must not be in a
			' table already; a row that belongs to a table is refused with an ArgumentException. A
			' null in a non-nullable column, or a repeat of all five key values, keeps the row out
			' and raises an exception. On success the row's state becomes Added.
			Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Lets a For Each loop walk the table directly. Items come back typed as Object, but
			' at runtime each one is a _760_139Row, deleted rows included, so callers usually cast
			' them.
			Return Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' DataTable calls this whenever it creates a row, through NewRow and also while
			' loading or merging. This is what makes the casts in Item, New_760_139Row and
			' FindByKey succeed, and it ties each new row to this table through the row
			' constructor.
			Return New _760_139Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			' DataTable uses this type when it builds row arrays, so the arrays returned by
			' methods such as Select hold _760_139Row elements.
			Return GetType(_760_139Row)
		End Function
		
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_139Row
			' Arguments are packed into the key array in constraint order, and Rows.Find searches
			' by the table's primary key. Find raises MissingPrimaryKeyException if the table has
			' no primary key. When no row matches, it returns Nothing and the CType passes Nothing
			' through. For example, a row keyed ("A", "B", "C", "001", 7) is found only by
			' FindByKey("A", "B", "C", "001", 7); changing any one argument returns Nothing.
			' Comparison of the string parts follows the table's CaseSensitive setting.
			return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_139Row)
		End Function
	End Class
	
	'' definizione DataRow
	<DebuggerStepThrough()>  _
	Public Class _760_139Row
		Inherits DataRowBase
		
		''' <summary>
		''' Typed table captured when the row is built. Every accessor reads bridator column objects
		''' from here.
		''' </summary>
		Private dt760_139 As _760_139DataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' The row builder ties the row to the table that called NewRowFromBuilder, which is
			' the typed table, so this cast succeeds. The reference is kept for the row's whole
			' life, even after the row is removed from the table, and every accessor below depends
			' on it.
			Me.dt760_139 = CType(Me.Table,_760_139DataTable)
		End Sub
		
		
		
		'' Colonna FLAG rappresentata da una String
		Public Property FLAG() As String
			Get
				' Each getter passes the row's current value, read through the indexer with the
				' cached column, together with the column's name to an inherited helper. How
				' DBNull and conversion are handled is left to that helper. Reading through the
				' indexer raises DeletedRowInaccessibleException once the row is in Deleted state.
				Return GetFieldString(Me(dt760_139.FLAGColumn), dt760_139.FLAGColumn.ColumnName)
			End Get
			Set
				' Each plain setter passes the current value, the new value and the column name to
				' the inherited SetField. Whatever reaches the column is still subject to its
				' MaxLength, and for key columns to the unique constraint.
				SetField(Me(dt760_139.FLAGColumn), value, dt760_139.FLAGColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna DatVar rappresentata da una String
		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_139.DatVarColumn), dt760_139.DatVarColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.DatVarColumn), value, dt760_139.DatVarColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna OraVar rappresentata da una String
		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_139.OraVarColumn), dt760_139.OraVarColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.OraVarColumn), value, dt760_139.OraVarColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna FlagEdit rappresentata da una String
		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_139.FlagEditColumn), dt760_139.FlagEditColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.FlagEditColumn), value, dt760_139.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna ChiavePadreDic rappresentata da una String
		Public Property ChiavePadreDic() As String
			Get
				' ChiavePadreDic is a key column. Changing it on a row already in the table is
				' checked against the unique constraint while EnforceConstraints is on.
				Return GetFieldString(Me(dt760_139.ChiavePadreDicColumn), dt760_139.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.ChiavePadreDicColumn), value, dt760_139.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna ChiavePadreCustom rappresentata da una String
		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_139.ChiavePadreCustomColumn), dt760_139.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.ChiavePadreCustomColumn), value, dt760_139.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna ChiaveCustom rappresentata da una String
		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_139.ChiaveCustomColumn), dt760_139.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.ChiaveCustomColumn), value, dt760_139.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna Calcolo rappresentata da una Int16
		Public Property Calcolo() As System.Int16
			Get
				' Int16 columns are read through GetFieldShort with the same value-and-name pair
				' as the string getters. Any special handling of DBNull is decided by that helper.
				Return GetFieldShort(Me(dt760_139.CalcoloColumn), dt760_139.CalcoloColumn.ColumnName)
			End Get
			Set
                   ' The check is a substring test on the pipe-separated list. For example, 1
                   ' gives "1", which is found, while 2 gives "2", which is not. A rejected value
                   ' shows a message box and returns without throwing, so the row keeps bridator
                   ' previous Calcolo value and the caller is not told.
                   If Not "0|1".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.CalcoloColumn), value, dt760_139.CalcoloColumn.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S150Anno rappresentata da una String
		Public Property S150Anno() As String
			Get
				Return GetFieldString(Me(dt760_139.S150AnnoColumn), dt760_139.S150AnnoColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S150AnnoColumn), value, dt760_139.S150AnnoColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150Tipo rappresentata da una Int16
		Public Property S150Tipo() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S150TipoColumn), dt760_139.S150TipoColumn.ColumnName)
			End Get
			Set
                   ' This uses the same substring test as Calcolo, over a longer list. For 13 the
                   ' text is "13", which is found, so the value is stored. For 14 the text is
                   ' "14", which appears nowhere in the list, so a message box is shown and the
                   ' old value stays. A negative value such as -1 gives "-1" and is rejected the
                   ' same way.
                   If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S150Tipo della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S150TipoColumn), value, dt760_139.S150TipoColumn.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S150CodFis rappresentata da una String
		Public Property S150CodFis() As String
			Get
				Return GetFieldString(Me(dt760_139.S150CodFisColumn), dt760_139.S150CodFisColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S150CodFisColumn), value, dt760_139.S150CodFisColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150ImpSpesa rappresentata da una Long
		Public Property S150ImpSpesa() As Long
			Get
				' The form without arguments passes False as the last argument of GetFieldlong,
				' and the overload below passes the caller's flag instead. VB picks the form by
				' its argument list: row.S150ImpSpesa reads with False, and row.S150ImpSpesa(True)
				' reads with True. Each Long column in the row repeats this pair.
				Return GetFieldlong(Me(dt760_139.S150ImpSpesaColumn), dt760_139.S150ImpSpesaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S150ImpSpesaColumn), value, dt760_139.S150ImpSpesaColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150ImpSpesa rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S150ImpSpesa(ByVal bolNegative As Boolean) As Long
			Get
				' This is read-only and shares the column and helper with the property above, so
				' it never changes the stored value; only the flag handed to GetFieldlong differs.
				Return GetFieldlong(Me(dt760_139.S150ImpSpesaColumn), dt760_139.S150ImpSpesaColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S150SpesaSost rappresentata da una Long
		Public Property S150SpesaSost() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150SpesaSostColumn), dt760_139.S150SpesaSostColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S150SpesaSostColumn), value, dt760_139.S150SpesaSostColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150SpesaSost rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S150SpesaSost(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150SpesaSostColumn), dt760_139.S150SpesaSostColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S150Detrazione rappresentata da una Long
		Public Property S150Detrazione() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150DetrazioneColumn), dt760_139.S150DetrazioneColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S150DetrazioneColumn), value, dt760_139.S150DetrazioneColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150Detrazione rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S150Detrazione(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150DetrazioneColumn), dt760_139.S150DetrazioneColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S150Rata rappresentata da una Int16
		Public Property S150Rata() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S150RataColumn), dt760_139.S150RataColumn.ColumnName)
			End Get
			Set
				' Unlike S150Tipo, S150Rata has no list check, so its setter stores any Int16. The
				' same holds for S150OrdImm and for the S151 counterparts of both.
				SetField(Me(dt760_139.S150RataColumn), value, dt760_139.S150RataColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150ImpRata rappresentata da una Long
		Public Property S150ImpRata() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150ImpRataColumn), dt760_139.S150ImpRataColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S150ImpRataColumn), value, dt760_139.S150ImpRataColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S150ImpRata rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S150ImpRata(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S150ImpRataColumn), dt760_139.S150ImpRataColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S150OrdImm rappresentata da una Int16
		Public Property S150OrdImm() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S150OrdImmColumn), dt760_139.S150OrdImmColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S150OrdImmColumn), value, dt760_139.S150OrdImmColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna IdImmobile rappresentata da una Long
		Public Property IdImmobile() As Long
			Get
				Return GetFieldlong(Me(dt760_139.IdImmobileColumn), dt760_139.IdImmobileColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.IdImmobileColumn), value, dt760_139.IdImmobileColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna IdImmobile rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.IdImmobileColumn), dt760_139.IdImmobileColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna IdFabbricato rappresentata da una String
		Public Property IdFabbricato() As String
			Get
				Return GetFieldString(Me(dt760_139.IdFabbricatoColumn), dt760_139.IdFabbricatoColumn.ColumnName)
			End Get
			Set
				' IdFabbricato holds up to 47 characters, and a longer value fails when it reaches
				' the row.
				SetField(Me(dt760_139.IdFabbricatoColumn), value, dt760_139.IdFabbricatoColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Condominio rappresentata da una String
		Public Property S153Condominio() As String
			Get
				Return GetFieldString(Me(dt760_139.S153CondominioColumn), dt760_139.S153CondominioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153CondominioColumn), value, dt760_139.S153CondominioColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153CodCom rappresentata da una String
		Public Property S153CodCom() As String
			Get
				Return GetFieldString(Me(dt760_139.S153CodComColumn), dt760_139.S153CodComColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153CodComColumn), value, dt760_139.S153CodComColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153FlagLoc rappresentata da una String
		Public Property S153FlagLoc() As String
			Get
				Return GetFieldString(Me(dt760_139.S153FlagLocColumn), dt760_139.S153FlagLocColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153FlagLocColumn), value, dt760_139.S153FlagLocColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153TU rappresentata da una Int16
		Public Property S153TU() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S153TUColumn), dt760_139.S153TUColumn.ColumnName)
			End Get
			Set
                   ' The list here is 0, 1 and 2. For example, 2 gives "2", which is found and
                   ' stored, while 3 gives "3", which is absent, so only the message box appears.
                   If Not "0|1|2".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S153TU della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S153TUColumn), value, dt760_139.S153TUColumn.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S153SezUrb rappresentata da una String
		Public Property S153SezUrb() As String
			Get
				Return GetFieldString(Me(dt760_139.S153SezUrbColumn), dt760_139.S153SezUrbColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153SezUrbColumn), value, dt760_139.S153SezUrbColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Foglio rappresentata da una String
		Public Property S153Foglio() As String
			Get
				Return GetFieldString(Me(dt760_139.S153FoglioColumn), dt760_139.S153FoglioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153FoglioColumn), value, dt760_139.S153FoglioColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Part1 rappresentata da una String
		Public Property S153Part1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Part1Column), dt760_139.S153Part1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Part1Column), value, dt760_139.S153Part1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Part2 rappresentata da una String
		Public Property S153Part2() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Part2Column), dt760_139.S153Part2Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Part2Column), value, dt760_139.S153Part2Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Sub rappresentata da una String
		Public Property S153Sub() As String
			Get
				Return GetFieldString(Me(dt760_139.S153SubColumn), dt760_139.S153SubColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153SubColumn), value, dt760_139.S153SubColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Condominio rappresentata da una String
		Public Property S155Condominio() As String
			Get
				Return GetFieldString(Me(dt760_139.S155CondominioColumn), dt760_139.S155CondominioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155CondominioColumn), value, dt760_139.S155CondominioColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Data rappresentata da una String
		Public Property S155Data() As String
			Get
				Return GetFieldString(Me(dt760_139.S155DataColumn), dt760_139.S155DataColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155DataColumn), value, dt760_139.S155DataColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Serie rappresentata da una Int16
		Public Property S155Serie() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S155SerieColumn), dt760_139.S155SerieColumn.ColumnName)
			End Get
			Set
                   ' The accepted values are 0 through 5. For example, 5 is stored, while 6 gives
                   ' "6", which is not in the list, so the row keeps its previous S155Serie.
                   If Not "0|1|2|3|4|5".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S155Serie della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S155SerieColumn), value, dt760_139.S155SerieColumn.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S155Numero rappresentata da una String
		Public Property S155Numero() As String
			Get
				Return GetFieldString(Me(dt760_139.S155NumeroColumn), dt760_139.S155NumeroColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155NumeroColumn), value, dt760_139.S155NumeroColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Sottonumero rappresentata da una String
		Public Property S155Sottonumero() As String
			Get
				Return GetFieldString(Me(dt760_139.S155SottonumeroColumn), dt760_139.S155SottonumeroColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155SottonumeroColumn), value, dt760_139.S155SottonumeroColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155CodUff_Acc rappresentata da una String
		Public Property S155CodUff_Acc() As String
			Get
				Return GetFieldString(Me(dt760_139.S155CodUff_AccColumn), dt760_139.S155CodUff_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155CodUff_AccColumn), value, dt760_139.S155CodUff_AccColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Data_Acc rappresentata da una String
		Public Property S155Data_Acc() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Data_AccColumn), dt760_139.S155Data_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Data_AccColumn), value, dt760_139.S155Data_AccColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Numero_Acc rappresentata da una String
		Public Property S155Numero_Acc() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Numero_AccColumn), dt760_139.S155Numero_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Numero_AccColumn), value, dt760_139.S155Numero_AccColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S155ProFis_Acc rappresentata da una String
		Public Property S155ProFis_Acc() As String
			Get
				Return GetFieldString(Me(dt760_139.S155ProFis_AccColumn), dt760_139.S155ProFis_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155ProFis_AccColumn), value, dt760_139.S155ProFis_AccColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151Anno rappresentata da una String
		Public Property S151Anno() As String
			Get
				Return GetFieldString(Me(dt760_139.S151AnnoColumn), dt760_139.S151AnnoColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S151AnnoColumn), value, dt760_139.S151AnnoColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151Tipo rappresentata da una Int16
		Public Property S151Tipo() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S151TipoColumn), dt760_139.S151TipoColumn.ColumnName)
			End Get
			Set
                   ' S151Tipo uses the same list as S150Tipo, so 0 through 13 are stored and
                   ' anything else only raises the message box.
                   If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S151Tipo della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S151TipoColumn), value, dt760_139.S151TipoColumn.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S151CodFis rappresentata da una String
		Public Property S151CodFis() As String
			Get
				Return GetFieldString(Me(dt760_139.S151CodFisColumn), dt760_139.S151CodFisColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S151CodFisColumn), value, dt760_139.S151CodFisColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151ImpSpesa rappresentata da una Long
		Public Property S151ImpSpesa() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151ImpSpesaColumn), dt760_139.S151ImpSpesaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S151ImpSpesaColumn), value, dt760_139.S151ImpSpesaColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151ImpSpesa rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S151ImpSpesa(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151ImpSpesaColumn), dt760_139.S151ImpSpesaColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S151SpesaSost rappresentata da una Long
		Public Property S151SpesaSost() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151SpesaSostColumn), dt760_139.S151SpesaSostColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S151SpesaSostColumn), value, dt760_139.S151SpesaSostColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151SpesaSost rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S151SpesaSost(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151SpesaSostColumn), dt760_139.S151SpesaSostColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S151Detrazione rappresentata da una Long
		Public Property S151Detrazione() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151DetrazioneColumn), dt760_139.S151DetrazioneColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S151DetrazioneColumn), value, dt760_139.S151DetrazioneColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151Detrazione rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S151Detrazione(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151DetrazioneColumn), dt760_139.S151DetrazioneColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S151Rata rappresentata da una Int16
		Public Property S151Rata() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S151RataColumn), dt760_139.S151RataColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S151RataColumn), value, dt760_139.S151RataColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151ImpRata rappresentata da una Long
		Public Property S151ImpRata() As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151ImpRataColumn), dt760_139.S151ImpRataColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.S151ImpRataColumn), value, dt760_139.S151ImpRataColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151ImpRata rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property S151ImpRata(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.S151ImpRataColumn), dt760_139.S151ImpRataColumn.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna S151OrdImm rappresentata da una Int16
		Public Property S151OrdImm() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S151OrdImmColumn), dt760_139.S151OrdImmColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S151OrdImmColumn), value, dt760_139.S151OrdImmColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna IdImmobile_1 rappresentata da una Long
		Public Property IdImmobile_1() As Long
			Get
				Return GetFieldlong(Me(dt760_139.IdImmobile_1Column), dt760_139.IdImmobile_1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_139.IdImmobile_1Column), value, dt760_139.IdImmobile_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna IdImmobile_1 rappresentata da una Long CON VALORE NEGATIVO
		Public ReadOnly Property IdImmobile_1(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_139.IdImmobile_1Column), dt760_139.IdImmobile_1Column.ColumnName,bolNegative )
			End Get
		End Property
		
		'' Colonna IdFabbricato_1 rappresentata da una String
		Public Property IdFabbricato_1() As String
			Get
				Return GetFieldString(Me(dt760_139.IdFabbricato_1Column), dt760_139.IdFabbricato_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.IdFabbricato_1Column), value, dt760_139.IdFabbricato_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Condominio_1 rappresentata da una String
		Public Property S153Condominio_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Condominio_1Column), dt760_139.S153Condominio_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Condominio_1Column), value, dt760_139.S153Condominio_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153CodCom_1 rappresentata da una String
		Public Property S153CodCom_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153CodCom_1Column), dt760_139.S153CodCom_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153CodCom_1Column), value, dt760_139.S153CodCom_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153FlagLoc_1 rappresentata da una String
		Public Property S153FlagLoc_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153FlagLoc_1Column), dt760_139.S153FlagLoc_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153FlagLoc_1Column), value, dt760_139.S153FlagLoc_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153TU_1 rappresentata da una Int16
		Public Property S153TU_1() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S153TU_1Column), dt760_139.S153TU_1Column.ColumnName)
			End Get
			Set
                   ' S153TU_1 accepts exactly what S153TU accepts: 0, 1 or 2.
                   If Not "0|1|2".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S153TU_1 della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S153TU_1Column), value, dt760_139.S153TU_1Column.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S153SezUrb_1 rappresentata da una String
		Public Property S153SezUrb_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153SezUrb_1Column), dt760_139.S153SezUrb_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153SezUrb_1Column), value, dt760_139.S153SezUrb_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Foglio_1 rappresentata da una String
		Public Property S153Foglio_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Foglio_1Column), dt760_139.S153Foglio_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Foglio_1Column), value, dt760_139.S153Foglio_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Part1_1 rappresentata da una String
		Public Property S153Part1_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Part1_1Column), dt760_139.S153Part1_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Part1_1Column), value, dt760_139.S153Part1_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Part2_1 rappresentata da una String
		Public Property S153Part2_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Part2_1Column), dt760_139.S153Part2_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Part2_1Column), value, dt760_139.S153Part2_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S153Sub_1 rappresentata da una String
		Public Property S153Sub_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S153Sub_1Column), dt760_139.S153Sub_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S153Sub_1Column), value, dt760_139.S153Sub_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Condominio_1 rappresentata da una String
		Public Property S155Condominio_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Condominio_1Column), dt760_139.S155Condominio_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Condominio_1Column), value, dt760_139.S155Condominio_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Data_1 rappresentata da una String
		Public Property S155Data_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Data_1Column), dt760_139.S155Data_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Data_1Column), value, dt760_139.S155Data_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Serie_1 rappresentata da una Int16
		Public Property S155Serie_1() As System.Int16
			Get
				Return GetFieldShort(Me(dt760_139.S155Serie_1Column), dt760_139.S155Serie_1Column.ColumnName)
			End Get
			Set
                   ' S155Serie_1 applies the same 0 to 5 list as S155Serie.
                   If Not "0|1|2|3|4|5".Contains(value.ToString()) Then
                       MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S155Serie_1 della tabella 760_139", value.ToString()))
                   Else
                       SetField(Me(dt760_139.S155Serie_1Column), value, dt760_139.S155Serie_1Column.ColumnName)
                   End If

			End Set
		End Property
		
		'' Colonna S155Numero_1 rappresentata da una String
		Public Property S155Numero_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Numero_1Column), dt760_139.S155Numero_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Numero_1Column), value, dt760_139.S155Numero_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Sottonumero_1 rappresentata da una String
		Public Property S155Sottonumero_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Sottonumero_1Column), dt760_139.S155Sottonumero_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Sottonumero_1Column), value, dt760_139.S155Sottonumero_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155CodUff_Acc_1 rappresentata da una String
		Public Property S155CodUff_Acc_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155CodUff_Acc_1Column), dt760_139.S155CodUff_Acc_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155CodUff_Acc_1Column), value, dt760_139.S155CodUff_Acc_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Data_Acc_1 rappresentata da una String
		Public Property S155Data_Acc_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Data_Acc_1Column), dt760_139.S155Data_Acc_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Data_Acc_1Column), value, dt760_139.S155Data_Acc_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155Numero_Acc_1 rappresentata da una String
		Public Property S155Numero_Acc_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155Numero_Acc_1Column), dt760_139.S155Numero_Acc_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155Numero_Acc_1Column), value, dt760_139.S155Numero_Acc_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S155ProFis_Acc_1 rappresentata da una String
		Public Property S155ProFis_Acc_1() As String
			Get
				Return GetFieldString(Me(dt760_139.S155ProFis_Acc_1Column), dt760_139.S155ProFis_Acc_1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S155ProFis_Acc_1Column), value, dt760_139.S155ProFis_Acc_1Column.ColumnName)
			End Set
		End Property
		
		'' Colonna S150NoConvRate rappresentata da una String
		Public Property S150NoConvRate() As String
			Get
				Return GetFieldString(Me(dt760_139.S150NoConvRateColumn), dt760_139.S150NoConvRateColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S150NoConvRateColumn), value, dt760_139.S150NoConvRateColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna S151NoConvRate rappresentata da una String
		Public Property S151NoConvRate() As String
			Get
				Return GetFieldString(Me(dt760_139.S151NoConvRateColumn), dt760_139.S151NoConvRateColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_139.S151NoConvRateColumn), value, dt760_139.S151NoConvRateColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna Sys_NumArc rappresentata da una String
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_139.Sys_NumArcColumn), dt760_139.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				' Sys_NumArc is the fourth key column. Changing it on a row already in the table
				' is checked against the unique constraint, and it is limited to three characters.
				SetField(Me(dt760_139.Sys_NumArcColumn), value, dt760_139.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna Sys_Identity rappresentata da una Integer
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_139.Sys_IdentityColumn), dt760_139.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				' Writing Sys_Identity replaces the value generated when the row was created.
				' Because it is the last key column, a value already used by another row with the
				' same other four key values is refused while constraints are enforced.
				SetField(Me(dt760_139.Sys_IdentityColumn), value, dt760_139.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		'' Colonna Sys_NumDic rappresentata da una Integer
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_139.Sys_NumDicColumn), dt760_139.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				' Sys_NumDic does not allow DBNull, so this setter is the typed way to give a new
				' row the value it needs before it is added.
				SetField(Me(dt760_139.Sys_NumDicColumn), value, dt760_139.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
	
	'' definizione DataTable come variabile privata
	Private dt760_139 As _760_139DataTable
	
	'' definizione delle interfacce per l'accesso diretto alle colonne da parte dei programmi
	'' Interfaccia per accedere alla collection che rappresenta la tabella 760_139
	Public ReadOnly Property _760_139() As _760_139DataTable
		Get
			' This returns the cached table field. That field is Nothing after deserialization
			' when the stored schema had no table named 760_139, so callers on that path should
			' test for Nothing.
			Return dt760_139
		End Get
	End Property
	
	Public Sub New()
           MyBase.New()
           ' InitClass runs after the base constructor, so the dataset name, the constraint
           ' setting and the table are in place before any caller can reach the object.
           InitClass
	End Sub
	
	''' <summary>
	''' Deserialization constructor. The table and bridator data are rebuilt from the schema text
	''' stored under "XmlSchema", not through Tables serialization, which is switched off below.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		' GetValue raises a SerializationException when no "XmlSchema" entry exists. An entry that
		' holds Nothing selects the InitClass branch below instead.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
		
		'' schema presente vuol dire che proviene da una precedente serializzazione
		If Not (strSchema Is Nothing) Then
			
			'' Recupero le informazioni sullo schema
			Dim ds As DataSet = New DataSet
			' Only the schema is read, into a scratch dataset; no rows come from this text. Its
			' tables supply the columns and constraints that Merge copies next.
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			
			'' per ogni tabella ricreo le istanze di oggetti senza inserirli se gia presenti nella collection
			If Not (ds.Tables("760_139") Is Nothing) Then
				' The typed table is added before Merge, so Merge matches it by name and fills it
				' instead of adding a plain DataTable. A plain table under this name would make
				' the cast in InitVars fail.
				Tables.Add(new _760_139DataTable(ds.Tables("760_139")))
			End If
			
			'' Ricreo lo schema
			DataSetName = ds.DataSetName
			' The constraint setting stored in the schema is applied before the merge and before
			' the data are read, so later rows are checked the same way as in the source dataset.
			EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add brings the columns and constraints from the schema into
			' the typed table, which has none of bridator own yet.
			Merge(ds, false, MissingSchemaAction.Add)
			' Only after the merge do the columns exist in the typed table, so rebinding the
			' fields here is what makes the Column properties and row accessors usable.
			InitVars
		Else
			'' Non ho un precedente schema e non devo serializzare i dati
			'' presenti negli oggetti
			InitClass
		End If
		' This reads the serialized data into the tables prepared above. It must follow the schema
		' steps, because the data need existing columns to load into.
		Me.GetSerializationData(info, context)
	End Sub
	
	Friend Sub InitVars()
		' The CType raises an InvalidCastException if a table named 760_139 exists but is not the
		' typed class. A missing table gives Nothing, which the test below handles.
		dt760_139 = CType(Tables("760_139"), _760_139DataTable)
		If Not dt760_139 Is Nothing Then
			dt760_139.InitVars
		End If
	End Sub
	
	''' <summary>
	''' Sets the dataset name, constraint checking and the single table. The table's own
	''' constructor builds bridator columns and key.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds760_139"
		' Setting EnforceConstraints on means that the unique key and the non-null rules are
		' checked on each row add and change, not later.
		EnforceConstraints = true
		
		' The table's constructor already builds the columns and key and binds the column fields,
		' so no InitVars call is needed on this path.
		dt760_139 = new _760_139DataTable
		Tables.Add(dt760_139)
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		' Returning False tells component serialization that the Tables property need not be
		' persisted. Relations below are handled the same way, and there are no relations here
		' anyway.
		Return false
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	'' Restituisce la tabella del tipo richiesto
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		Dim dt As DataTable
		For Each dt In Tables
			' The match is on the exact runtime type, so a subclass of objtype does not match. The
			' first match is returned, and Nothing is returned when none is found. For example,
			' GetTabellaByType(GetType(ds760_139._760_139DataTable)) returns the table. objtype
			' must name a type derived from DataTableBase, or the cast fails.
			If Object.Equals(dt.GetType(), objtype) Then
				Return CType(dt, DataTableBase)
			End If
		Next
		Return Nothing
	End Function
	
	Public Overrides Function Clone() As DataSet
		' DataSet.Clone copies structure only, with no rows, and creates an instance of this same
		' type, so the cast holds.
		Dim dsCloned As ds760_139 = CType(MyBase.Clone(),ds760_139)
		' Without InitVars, the clone's table field would still refer to the source's table
		' instead of bridator own.
		dsCloned.InitVars
		Return dsCloned
	End Function
End Class
