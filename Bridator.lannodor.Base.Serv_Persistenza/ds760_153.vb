' Defines a typed ADO.NET DataSet that holds one table, "760_153", with 38 columns, a five-column
' primary key and a typed row class whose properties read and write cells through the table's
' cached column objects. A new instance builds the schema in code through InitClass. A
' deserialized instance rebuilds it from the "XmlSchema" string, merges it into a typed table
' shell, binds the column fields with InitVars and then loads the data. Rows are only typed if
' they are created through NewRow, because NewRowFromBuilder returns the typed row, which caches
' its owning table. The column fields must therefore be bound before any row property is used.
' Three numeric setters accept only a few listed values; any other value raises a message box and
' the cell is left unchanged.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Xml
<Assembly: CLSCompliant(True)> _

''' <summary>
''' Typed data set holding the single table "760_153". Bridator schema comes from InitClass when built
''' new, or from the "XmlSchema" entry when deserialized.
''' </summary>
<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_153
	Inherits Framework.Base.Serv_DefBase.DataSetBase


#Region "     DataTable "

#Region "      ProprietÃ  "

	''' <summary>
	''' Cached typed reference to the table in Tables. It stays Nothing until InitClass or InitVars
	''' assigns it, and the _760_153 property returns it as it is.
	''' </summary>
	Private dt760_153 As _760_153DataTable

#End Region

#Region "      Costruttori "


	''' <summary>
	''' The fresh-build path: InitClass creates the table, its 38 columns and the key, so the
	''' instance needs no schema from outside.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' Reads the schema string written at serialization. SerializationInfo.GetValue throws if
		' the "XmlSchema" entry is absent, so the Nothing test below only covers an entry that is
		' present but holds no value.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not (strSchema Is Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			' When the schema names this table, an empty typed shell with the same name is added
			' first. Merge then fills that typed instance with the schema's columns, so no plain
			' DataTable is created in its place.
			If Not (ds.Tables("760_153") Is Nothing) Then
				Me.Tables.Add(New _760_153DataTable(ds.Tables("760_153")))
			End If
			' The name and constraint setting come from the schema before the merge, so a stream
			' carries its own EnforceConstraints value into the rebuilt set.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' preserveChanges is False and MissingSchemaAction.Add is used, so every column, key
			' and constraint in the schema copy is added to the shell. The shell was built without
			' InitClass and starts with no columns, so the whole table shape comes from this
			' merge.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Binding has to follow the merge: before it, the looked-up columns do not exist yet,
			' and the typed fields would stay Nothing.
			InitVars()
		Else
			' With no schema text, the set falls back to the same in-code schema a new instance
			' gets.
			InitClass()
		End If
		' Runs in both branches and only after the tables exist, so the serialized data lands in
		' tables whose columns are already in place.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Re-points the cached table field at the table named "760_153" and then has that table
	''' re-bind its column fields. Both the deserialization constructor and Clone call it, after the
	''' tables are in place.
	''' </summary>
	Friend Sub InitVars()
		dt760_153 = _
		   CType(MyBase.Tables("760_153"), _760_153DataTable)
		' Without the table there are no columns to bind, so the table-level InitVars call is
		' skipped and the field stays Nothing.
		If Not (dt760_153 Is Nothing) Then
			dt760_153.InitVars()
		End If
	End Sub

	''' <summary>
	''' EnforceConstraints is True, so the primary key and the AllowDBNull rules are checked
	''' whenever a row is added or changed.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_153"
		Me.EnforceConstraints = True
		dt760_153 = New _760_153DataTable()
		' The field and the Tables entry are the same object, so later changes through either one
		' affect both.
		MyBase.Tables.Add(dt760_153)
	End Sub

	''' <summary>
	''' Returning False keeps the base DataSet from persisting the Tables collection as a property
	''' of its own; the constructors rebuild it from the schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same rule for Relations. This set declares no relations in code.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

#End Region

#End Region

#Region "      Collection Methods"

	''' <summary>
	''' Scans the tables in collection order and returns the first one whose runtime type equals the
	''' argument exactly; it returns Nothing when none matches.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
		Dim tbl As DataTable
		For Each tbl In Me.Tables
			' The match is on the exact type, so a base type such as DataTable never matches the
			' typed table, and a derived type does not match its base.
			If Equals(tbl.GetType, objtype) Then
				Return CType(tbl, Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function


#End Region

	''' <summary>
	''' Gives typed access to the cached table. It returns Nothing if the deserialized schema held
	''' no table named "760_153".
	''' </summary>
	Public ReadOnly Property _760_153() As _760_153DataTable
		Get
			Return dt760_153
		End Get
	End Property

	''' <summary>
	''' The base clone holds bridator own table copies. InitVars points the typed field at the clone's
	''' table instead of leaving it unset.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_153 = CType(MyBase.Clone, ds760_153)
		cln.InitVars()
		Return cln
	End Function

#Region "_760_153DataTable"
	''' <summary>
	''' Typed table for "760_153". A newly built table gets its columns from InitClass; a table
	''' built from another table gets them from a later Merge, followed by InitVars. The class
	''' caches every column in a field, exposes each one through a *Column property, produces typed
	''' rows through NewRowFromBuilder and looks rows up through the five-column key. It also
	''' implements IEnumerable by returning the row collection's enumerator.
	''' </summary>
	<DebuggerStepThrough()>  _
	Public Class _760_153DataTable
		Inherits Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable


#Region "    ProprietÃ  "

		''' <summary>
		''' One field per column, 38 in all, in the same order as InitClass adds the columns. The
		''' row class reads every cell through these fields, so a field left unbound makes the
		''' matching row property fail.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcS153OrdImm As DataColumn
		Private dcS153Condominio As DataColumn
		Private dcS153CodCom As DataColumn
		Private dcS153TU As DataColumn
		Private dcS153SezUrb As DataColumn
		Private dcS153Foglio As DataColumn
		Private dcS153Part1 As DataColumn
		Private dcS153Part2 As DataColumn
		Private dcS153Sub As DataColumn
		Private dcS154OrdImm As DataColumn
		Private dcS154Condominio As DataColumn
		Private dcS154CodCom As DataColumn
		Private dcS154TU As DataColumn
		Private dcS154SezUrb As DataColumn
		Private dcS154Foglio As DataColumn
		Private dcS154Part1 As DataColumn
		Private dcS154Part2 As DataColumn
		Private dcS154Sub As DataColumn
		Private dcS155OrdImm As DataColumn
		Private dcS155Condominio As DataColumn
		Private dcS155Data As DataColumn
		Private dcS155Serie As DataColumn
		Private dcS155Numero As DataColumn
		Private dcS155Sottonumero As DataColumn
		Private dcS155CodUff_Acc As DataColumn
		Private dcS155Data_Acc As DataColumn
		Private dcS155Numero_Acc As DataColumn
		Private dcS155ProFis_Acc As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

#End Region

#Region "    Costruttori "

		''' <summary>
		''' Builds the full schema first and then sets five base-class settings. Row access works
		''' straight away, with no InitVars call.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_153")
			InitClass()
			' The same five assignments appear in the table-copy constructor, which keeps tables
			' from both creation paths configured alike.
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Takes only the name of the passed table and copies none of its columns. The
		''' deserialization path relies on Merge to add them and on InitVars to bind the fields
		''' afterwards.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Looks columns up by name. A column missing from a merged schema leaves bridator field
		''' Nothing, and the matching row property then fails on use.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcS153OrdImm = MyBase.Columns("S153OrdImm")
			dcS153Condominio = MyBase.Columns("S153Condominio")
			dcS153CodCom = MyBase.Columns("S153CodCom")
			dcS153TU = MyBase.Columns("S153TU")
			dcS153SezUrb = MyBase.Columns("S153SezUrb")
			dcS153Foglio = MyBase.Columns("S153Foglio")
			dcS153Part1 = MyBase.Columns("S153Part1")
			dcS153Part2 = MyBase.Columns("S153Part2")
			dcS153Sub = MyBase.Columns("S153Sub")
			dcS154OrdImm = MyBase.Columns("S154OrdImm")
			dcS154Condominio = MyBase.Columns("S154Condominio")
			dcS154CodCom = MyBase.Columns("S154CodCom")
			dcS154TU = MyBase.Columns("S154TU")
			dcS154SezUrb = MyBase.Columns("S154SezUrb")
			dcS154Foglio = MyBase.Columns("S154Foglio")
			dcS154Part1 = MyBase.Columns("S154Part1")
			dcS154Part2 = MyBase.Columns("S154Part2")
			dcS154Sub = MyBase.Columns("S154Sub")
			dcS155OrdImm = MyBase.Columns("S155OrdImm")
			dcS155Condominio = MyBase.Columns("S155Condominio")
			dcS155Data = MyBase.Columns("S155Data")
			dcS155Serie = MyBase.Columns("S155Serie")
			dcS155Numero = MyBase.Columns("S155Numero")
			dcS155Sottonumero = MyBase.Columns("S155Sottonumero")
			dcS155CodUff_Acc = MyBase.Columns("S155CodUff_Acc")
			dcS155Data_Acc = MyBase.Columns("S155Data_Acc")
			dcS155Numero_Acc = MyBase.Columns("S155Numero_Acc")
			dcS155ProFis_Acc = MyBase.Columns("S155ProFis_Acc")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Creates the columns in a fixed order, so their indexes follow it: FLAG is index 0 and
		''' Sys_NumDic is 37. It then adds the composite key. Each string column gets a MaxLength;
		''' ADO.NET rejects a longer value with an ArgumentException when it is set.
		''' </summary>
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' For example, a FLAG value "A" is stored, while "AB" is rejected because it has two
			' characters against a MaxLength of 1.
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)

			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)

			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)

			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)

			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4

			' This column and the next two carry the "PK" extended property. The primary key
			' actually enforced, added at the end of this method, also includes Sys_NumArc and
			' Sys_Identity, which carry no such marker.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3

			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3

			dcChiaveCustom.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiaveCustom)

			' Int16 columns get no MaxLength, since that setting applies only to string columns.
			' Their range comes from the type: -32768 to 32767.
			dcS153OrdImm = New DataColumn("S153OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS153OrdImm)

			dcS153Condominio = New DataColumn("S153Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153Condominio.MaxLength = 1
			MyBase.Columns.Add(dcS153Condominio)

			dcS153CodCom = New DataColumn("S153CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153CodCom.MaxLength = 4
			MyBase.Columns.Add(dcS153CodCom)

			' The column itself accepts any Int16. The limit to 0, 1 or 2 exists only in the row's
			' S153TU setter, so writing the cell directly by index bypasses it.
			dcS153TU = New DataColumn("S153TU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS153TU)

			dcS153SezUrb = New DataColumn("S153SezUrb", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153SezUrb.MaxLength = 3
			MyBase.Columns.Add(dcS153SezUrb)

			dcS153Foglio = New DataColumn("S153Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153Foglio.MaxLength = 5
			MyBase.Columns.Add(dcS153Foglio)

			dcS153Part1 = New DataColumn("S153Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153Part1.MaxLength = 5
			MyBase.Columns.Add(dcS153Part1)

			dcS153Part2 = New DataColumn("S153Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153Part2.MaxLength = 4
			MyBase.Columns.Add(dcS153Part2)

			dcS153Sub = New DataColumn("S153Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS153Sub.MaxLength = 4
			MyBase.Columns.Add(dcS153Sub)

			dcS154OrdImm = New DataColumn("S154OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS154OrdImm)

			dcS154Condominio = New DataColumn("S154Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154Condominio.MaxLength = 1
			MyBase.Columns.Add(dcS154Condominio)

			dcS154CodCom = New DataColumn("S154CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154CodCom.MaxLength = 4
			MyBase.Columns.Add(dcS154CodCom)

			dcS154TU = New DataColumn("S154TU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS154TU)

			dcS154SezUrb = New DataColumn("S154SezUrb", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154SezUrb.MaxLength = 3
			MyBase.Columns.Add(dcS154SezUrb)

			dcS154Foglio = New DataColumn("S154Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154Foglio.MaxLength = 5
			MyBase.Columns.Add(dcS154Foglio)

			dcS154Part1 = New DataColumn("S154Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154Part1.MaxLength = 5
			MyBase.Columns.Add(dcS154Part1)

			dcS154Part2 = New DataColumn("S154Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154Part2.MaxLength = 4
			MyBase.Columns.Add(dcS154Part2)

			dcS154Sub = New DataColumn("S154Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS154Sub.MaxLength = 4
			MyBase.Columns.Add(dcS154Sub)

			dcS155OrdImm = New DataColumn("S155OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS155OrdImm)

			dcS155Condominio = New DataColumn("S155Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Condominio.MaxLength = 1
			MyBase.Columns.Add(dcS155Condominio)

			dcS155Data = New DataColumn("S155Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Data.MaxLength = 8
			MyBase.Columns.Add(dcS155Data)

			' As with the TU columns, the 0 to 5 limit lives only in the row property's setter,
			' not in the column.
			dcS155Serie = New DataColumn("S155Serie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcS155Serie)

			dcS155Numero = New DataColumn("S155Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Numero.MaxLength = 6
			MyBase.Columns.Add(dcS155Numero)

			dcS155Sottonumero = New DataColumn("S155Sottonumero", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Sottonumero.MaxLength = 3
			MyBase.Columns.Add(dcS155Sottonumero)

			dcS155CodUff_Acc = New DataColumn("S155CodUff_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155CodUff_Acc.MaxLength = 3
			MyBase.Columns.Add(dcS155CodUff_Acc)

			dcS155Data_Acc = New DataColumn("S155Data_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Data_Acc.MaxLength = 8
			MyBase.Columns.Add(dcS155Data_Acc)

			dcS155Numero_Acc = New DataColumn("S155Numero_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155Numero_Acc.MaxLength = 9
			MyBase.Columns.Add(dcS155Numero_Acc)

			dcS155ProFis_Acc = New DataColumn("S155ProFis_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS155ProFis_Acc.MaxLength = 2
			MyBase.Columns.Add(dcS155ProFis_Acc)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			' Auto-increment starts at 1 with step 1: in a fresh table the first row gets 1 and
			' the next gets 2. Because the column is part of the key, these values keep otherwise
			' equal key tuples distinct.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1

			MyBase.Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' The column has no default and no auto-increment, so each row must be given a
			' Sys_NumDic value before it is added, or the add fails on the null.
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)

			' The last argument, True, makes this unique constraint the table's primary key.
			' FindByKey's Rows.Find depends on it and expects its values in this same column
			' order.
			MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_153", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub


#End Region

#Region "    Proprieta "


		''' <summary>
		''' Each *Column property returns the bound field unchanged, so it can be Nothing if
		''' InitVars found no column of that name.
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

		Public ReadOnly Property S153OrdImmColumn() As DataColumn
			Get
				Return dcS153OrdImm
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

		Public ReadOnly Property S154OrdImmColumn() As DataColumn
			Get
				Return dcS154OrdImm
			End Get
		End Property

		Public ReadOnly Property S154CondominioColumn() As DataColumn
			Get
				Return dcS154Condominio
			End Get
		End Property

		Public ReadOnly Property S154CodComColumn() As DataColumn
			Get
				Return dcS154CodCom
			End Get
		End Property

		Public ReadOnly Property S154TUColumn() As DataColumn
			Get
				Return dcS154TU
			End Get
		End Property

		Public ReadOnly Property S154SezUrbColumn() As DataColumn
			Get
				Return dcS154SezUrb
			End Get
		End Property

		Public ReadOnly Property S154FoglioColumn() As DataColumn
			Get
				Return dcS154Foglio
			End Get
		End Property

		Public ReadOnly Property S154Part1Column() As DataColumn
			Get
				Return dcS154Part1
			End Get
		End Property

		Public ReadOnly Property S154Part2Column() As DataColumn
			Get
				Return dcS154Part2
			End Get
		End Property

		Public ReadOnly Property S154SubColumn() As DataColumn
			Get
				Return dcS154Sub
			End Get
		End Property

		Public ReadOnly Property S155OrdImmColumn() As DataColumn
			Get
				Return dcS155OrdImm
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


		''' <summary>
		''' Row count of the underlying collection, including rows marked Deleted that are not yet
		''' accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Casts the row at the position to the typed row. Index bounds are checked by Rows, which
		''' throws when the index is out of range.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_153Row
			Get
				Return CType(MyBase.Rows(index), _760_153Row)
			End Get
		End Property


#End Region

#Region "    Methods "

		''' <summary>
		''' The base clone copies the schema without rows. InitVars binds the clone's column fields
		''' to bridator own columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_153DataTable = CType(MyBase.Clone, _760_153DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays
		''' detached until Add_760_153Row is called, and the key is not checked before then.
		''' </summary>
		Public Function New_760_153Row() As _760_153Row

			Return CType(Me.NewRow, _760_153Row)

		End Function

		''' <summary>
		''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so it
		''' leaves no deleted-row record in this table.
		''' </summary>
		Public Sub Remove_760_153Row(ByVal row As _760_153Row)

			Me.Rows.Remove(row)

		End Sub

		''' <summary>
		''' The add is where the key and the null rules are checked. A duplicate of the five key
		''' values throws a ConstraintException, and a null Sys_NumDic throws as well. A row made by
		''' another table's NewRow is rejected.
		''' </summary>
		Public Sub Add_760_153Row(ByVal row As _760_153Row)

			Me.Rows.Add(row)

		End Sub

		''' <summary>
		''' Returns the row collection's enumerator, so For Each over the table yields the rows
		''' themselves, each one typed as _760_153Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator _
		Implements System.Collections.IEnumerable.GetEnumerator

			Return Me.Rows.GetEnumerator()

		End Function

		''' <summary>
		''' DataTable calls this for every new row, including rows created while loading or merging,
		''' so each row in this table is a _760_153Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

			Return New _760_153Row(builder)

		End Function

		''' <summary>
		''' Tells the base DataTable which row type to expect, matching what NewRowFromBuilder
		''' creates.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type

			Return GetType(_760_153Row)

		End Function

		''' <summary>
		''' Packs the arguments in primary-key order and returns the matching row, or Nothing when
		''' none matches. Swapping two string arguments searches for a different key and can return
		''' Nothing silently.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_153Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_153Row)
		End Function

#End Region

	End Class
#End Region

#Region "760_153Row"
	''' <summary>
	''' Typed row. Every property reads and writes through the column objects of bridator owning table.
	''' </summary>
	<DebuggerStepThrough()>  _
	Public Class _760_153Row
		Inherits Framework.Base.Serv_DefBase.DataRowBase

#Region "    Paramters "

		''' <summary>
		''' Owning table cached at construction. Every property goes through its column fields
		''' rather than looking columns up by name.
		''' </summary>
		Private dt760_153 As _760_153DataTable

#End Region

#Region "    Constructors "

		''' <summary>
		''' The builder already ties the row to its table, so MyBase.Table is the typed table that
		''' called NewRowFromBuilder, and the cast holds.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_153 = _
				   CType(MyBase.Table, _760_153DataTable)
		End Sub

#End Region

#Region "    Properties "

		''' <summary>
		''' Pattern shared by every property: the getter passes the current cell value and the
		''' column name to a base-class reader for the property's type, and the setter passes the
		''' cell, the new value and the name to SetField.
		''' </summary>
		Public Property FLAG() As String
			Get

				Return GetFieldString(Me(dt760_153.FLAGColumn) _
				, dt760_153.FLAGColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.FLAGColumn) _
						 , Value, dt760_153.FLAGColumn.ColumnName)

			End Set
		End Property

		Public Property DatVar() As String
			Get

				Return GetFieldString(Me(dt760_153.DatVarColumn) _
				, dt760_153.DatVarColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.DatVarColumn) _
						 , Value, dt760_153.DatVarColumn.ColumnName)

			End Set
		End Property

		Public Property OraVar() As String
			Get

				Return GetFieldString(Me(dt760_153.OraVarColumn) _
				, dt760_153.OraVarColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.OraVarColumn) _
						 , Value, dt760_153.OraVarColumn.ColumnName)

			End Set
		End Property

		Public Property FlagEdit() As String
			Get

				Return GetFieldString(Me(dt760_153.FlagEditColumn) _
				, dt760_153.FlagEditColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.FlagEditColumn) _
						 , Value, dt760_153.FlagEditColumn.ColumnName)

			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get

				Return GetFieldString(Me(dt760_153.ChiavePadreDicColumn) _
				, dt760_153.ChiavePadreDicColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.ChiavePadreDicColumn) _
						 , Value, dt760_153.ChiavePadreDicColumn.ColumnName)

			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get

				Return GetFieldString(Me(dt760_153.ChiavePadreCustomColumn) _
				, dt760_153.ChiavePadreCustomColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.ChiavePadreCustomColumn) _
						 , Value, dt760_153.ChiavePadreCustomColumn.ColumnName)

			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get

				Return GetFieldString(Me(dt760_153.ChiaveCustomColumn) _
				, dt760_153.ChiaveCustomColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.ChiaveCustomColumn) _
						 , Value, dt760_153.ChiaveCustomColumn.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Int16 columns are read through GetFieldShort instead of GetFieldString, so the getter's
		''' return type matches the column's DataType.
		''' </summary>
		Public Property S153OrdImm() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S153OrdImmColumn) _
				, dt760_153.S153OrdImmColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)

				SetField(Me(dt760_153.S153OrdImmColumn) _
						 , Value, dt760_153.S153OrdImmColumn.ColumnName)

			End Set
		End Property

		Public Property S153Condominio() As String
			Get

				Return GetFieldString(Me(dt760_153.S153CondominioColumn) _
				, dt760_153.S153CondominioColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153CondominioColumn) _
						 , Value, dt760_153.S153CondominioColumn.ColumnName)

			End Set
		End Property

		Public Property S153CodCom() As String
			Get

				Return GetFieldString(Me(dt760_153.S153CodComColumn) _
				, dt760_153.S153CodComColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153CodComColumn) _
						 , Value, dt760_153.S153CodComColumn.ColumnName)

			End Set
		End Property

		Public Property S153TU() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S153TUColumn) _
				, dt760_153.S153TUColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)
				' Value.ToString is searched for in "0|1|2". The allowed string never holds two
				' adjacent digits or a minus sign, so only 0, 1 and 2 match. For example, 1 gives
				' "1", which is found and stored; 12 gives "12" and -1 gives "-1", neither is
				' found, a message box appears and the cell keeps its old value.
				If Not "0|1|2".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S153TU della tabella 760_153", Value.ToString))
				Else

					SetField(Me(dt760_153.S153TUColumn) _
							 , Value, dt760_153.S153TUColumn.ColumnName)

				End If
			End Set
		End Property

		Public Property S153SezUrb() As String
			Get

				Return GetFieldString(Me(dt760_153.S153SezUrbColumn) _
				, dt760_153.S153SezUrbColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153SezUrbColumn) _
						 , Value, dt760_153.S153SezUrbColumn.ColumnName)

			End Set
		End Property

		Public Property S153Foglio() As String
			Get

				Return GetFieldString(Me(dt760_153.S153FoglioColumn) _
				, dt760_153.S153FoglioColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153FoglioColumn) _
						 , Value, dt760_153.S153FoglioColumn.ColumnName)

			End Set
		End Property

		Public Property S153Part1() As String
			Get

				Return GetFieldString(Me(dt760_153.S153Part1Column) _
				, dt760_153.S153Part1Column.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153Part1Column) _
						 , Value, dt760_153.S153Part1Column.ColumnName)

			End Set
		End Property

		Public Property S153Part2() As String
			Get

				Return GetFieldString(Me(dt760_153.S153Part2Column) _
				, dt760_153.S153Part2Column.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153Part2Column) _
						 , Value, dt760_153.S153Part2Column.ColumnName)

			End Set
		End Property

		Public Property S153Sub() As String
			Get

				Return GetFieldString(Me(dt760_153.S153SubColumn) _
				, dt760_153.S153SubColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S153SubColumn) _
						 , Value, dt760_153.S153SubColumn.ColumnName)

			End Set
		End Property

		Public Property S154OrdImm() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S154OrdImmColumn) _
				, dt760_153.S154OrdImmColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)

				SetField(Me(dt760_153.S154OrdImmColumn) _
						 , Value, dt760_153.S154OrdImmColumn.ColumnName)

			End Set
		End Property

		Public Property S154Condominio() As String
			Get

				Return GetFieldString(Me(dt760_153.S154CondominioColumn) _
				, dt760_153.S154CondominioColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154CondominioColumn) _
						 , Value, dt760_153.S154CondominioColumn.ColumnName)

			End Set
		End Property

		Public Property S154CodCom() As String
			Get

				Return GetFieldString(Me(dt760_153.S154CodComColumn) _
				, dt760_153.S154CodComColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154CodComColumn) _
						 , Value, dt760_153.S154CodComColumn.ColumnName)

			End Set
		End Property

		Public Property S154TU() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S154TUColumn) _
				, dt760_153.S154TUColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)
				' Same rule as the S153TU setter: only 0, 1 or 2 is stored. For any other value a
				' message box is shown and the cell stays unchanged.
				If Not "0|1|2".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S154TU della tabella 760_153", Value.ToString))
				Else

					SetField(Me(dt760_153.S154TUColumn) _
							 , Value, dt760_153.S154TUColumn.ColumnName)

				End If
			End Set
		End Property

		Public Property S154SezUrb() As String
			Get

				Return GetFieldString(Me(dt760_153.S154SezUrbColumn) _
				, dt760_153.S154SezUrbColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154SezUrbColumn) _
						 , Value, dt760_153.S154SezUrbColumn.ColumnName)

			End Set
		End Property

		Public Property S154Foglio() As String
			Get

				Return GetFieldString(Me(dt760_153.S154FoglioColumn) _
				, dt760_153.S154FoglioColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154FoglioColumn) _
						 , Value, dt760_153.S154FoglioColumn.ColumnName)

			End Set
		End Property

		Public Property S154Part1() As String
			Get

				Return GetFieldString(Me(dt760_153.S154Part1Column) _
				, dt760_153.S154Part1Column.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154Part1Column) _
						 , Value, dt760_153.S154Part1Column.ColumnName)

			End Set
		End Property

		Public Property S154Part2() As String
			Get

				Return GetFieldString(Me(dt760_153.S154Part2Column) _
				, dt760_153.S154Part2Column.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154Part2Column) _
						 , Value, dt760_153.S154Part2Column.ColumnName)

			End Set
		End Property

		Public Property S154Sub() As String
			Get

				Return GetFieldString(Me(dt760_153.S154SubColumn) _
				, dt760_153.S154SubColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S154SubColumn) _
						 , Value, dt760_153.S154SubColumn.ColumnName)

			End Set
		End Property

		Public Property S155OrdImm() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S155OrdImmColumn) _
				, dt760_153.S155OrdImmColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)

				SetField(Me(dt760_153.S155OrdImmColumn) _
						 , Value, dt760_153.S155OrdImmColumn.ColumnName)

			End Set
		End Property

		Public Property S155Condominio() As String
			Get

				Return GetFieldString(Me(dt760_153.S155CondominioColumn) _
				, dt760_153.S155CondominioColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155CondominioColumn) _
						 , Value, dt760_153.S155CondominioColumn.ColumnName)

			End Set
		End Property

		Public Property S155Data() As String
			Get

				Return GetFieldString(Me(dt760_153.S155DataColumn) _
				, dt760_153.S155DataColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155DataColumn) _
						 , Value, dt760_153.S155DataColumn.ColumnName)

			End Set
		End Property

		Public Property S155Serie() As Int16
			Get

				Return GetFieldShort(Me(dt760_153.S155SerieColumn) _
				, dt760_153.S155SerieColumn.ColumnName)

			End Get
			Set(ByVal Value As Int16)
				' The allowed set here is 0 to 5. For example, 5 gives "5", which is found and
				' stored; 6 gives "6" and 45 gives "45", and neither appears in "0|1|2|3|4|5".
				If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
					' The message box is the only signal. The column keeps bridator previous value.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S155Serie della tabella 760_153", Value.ToString))
				Else

					SetField(Me(dt760_153.S155SerieColumn) _
							 , Value, dt760_153.S155SerieColumn.ColumnName)

				End If
			End Set
		End Property

		Public Property S155Numero() As String
			Get

				Return GetFieldString(Me(dt760_153.S155NumeroColumn) _
				, dt760_153.S155NumeroColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155NumeroColumn) _
						 , Value, dt760_153.S155NumeroColumn.ColumnName)

			End Set
		End Property

		Public Property S155Sottonumero() As String
			Get

				Return GetFieldString(Me(dt760_153.S155SottonumeroColumn) _
				, dt760_153.S155SottonumeroColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155SottonumeroColumn) _
						 , Value, dt760_153.S155SottonumeroColumn.ColumnName)

			End Set
		End Property

		Public Property S155CodUff_Acc() As String
			Get

				Return GetFieldString(Me(dt760_153.S155CodUff_AccColumn) _
				, dt760_153.S155CodUff_AccColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155CodUff_AccColumn) _
						 , Value, dt760_153.S155CodUff_AccColumn.ColumnName)

			End Set
		End Property

		Public Property S155Data_Acc() As String
			Get

				Return GetFieldString(Me(dt760_153.S155Data_AccColumn) _
				, dt760_153.S155Data_AccColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155Data_AccColumn) _
						 , Value, dt760_153.S155Data_AccColumn.ColumnName)

			End Set
		End Property

		Public Property S155Numero_Acc() As String
			Get

				Return GetFieldString(Me(dt760_153.S155Numero_AccColumn) _
				, dt760_153.S155Numero_AccColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155Numero_AccColumn) _
						 , Value, dt760_153.S155Numero_AccColumn.ColumnName)

			End Set
		End Property

		Public Property S155ProFis_Acc() As String
			Get

				Return GetFieldString(Me(dt760_153.S155ProFis_AccColumn) _
				, dt760_153.S155ProFis_AccColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.S155ProFis_AccColumn) _
						 , Value, dt760_153.S155ProFis_AccColumn.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Sys_NumArc is the fourth key column. Changing it on an attached row re-checks the
		''' primary key and throws if the new tuple collides with another row.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get

				Return GetFieldString(Me(dt760_153.Sys_NumArcColumn) _
				, dt760_153.Sys_NumArcColumn.ColumnName)

			End Get
			Set(ByVal Value As String)

				SetField(Me(dt760_153.Sys_NumArcColumn) _
						 , Value, dt760_153.Sys_NumArcColumn.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Writing this value replaces the auto-increment number. Because Sys_Identity is part of
		''' the key, the new value must keep the five-column tuple unique, or the key check throws
		''' on an attached row.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get

				Return GetFieldInt(Me(dt760_153.Sys_IdentityColumn) _
				, dt760_153.Sys_IdentityColumn.ColumnName)

			End Get
			Set(ByVal Value As Int32)

				SetField(Me(dt760_153.Sys_IdentityColumn) _
						 , Value, dt760_153.Sys_IdentityColumn.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Sys_NumDic cannot be null, so this setter is the only way through this class to give a
		''' new row the value it needs before it can be added.
		''' </summary>
		Public Property Sys_NumDic() As Int32
			Get

				Return GetFieldInt(Me(dt760_153.Sys_NumDicColumn) _
				, dt760_153.Sys_NumDicColumn.ColumnName)

			End Get
			Set(ByVal Value As Int32)

				SetField(Me(dt760_153.Sys_NumDicColumn) _
						 , Value, dt760_153.Sys_NumDicColumn.ColumnName)

			End Set
		End Property


#End Region

	End Class
#End Region

End Class
