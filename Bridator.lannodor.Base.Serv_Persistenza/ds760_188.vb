' Wraps a single table named "760_188" in a typed DataSet, with a nested typed table that declares
' its columns, key and settings, and a typed row whose properties read and write those columns. A
' new set runs InitClass, which builds the table with every column. A deserialized set instead
' rebuilds the table from the stored XML schema and then rebinds the table's cached column fields
' through InitVars. Row properties reach their columns only through the table's cached DataColumn
' fields, so those fields must be bound before any row property is used. Three Short columns
' accept only a short list of values, which their setters check.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed DataSet that holds the single table "760_188" and bridator row class. Serializable works with
''' the protected constructor below, and DebuggerStepThrough makes the debugger step over every
''' member.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_188
	Inherits DataSetBase
	
	''' <summary>
	''' Cached reference to the one typed table. InitClass sets it for a new set, and InitVars sets
	''' it after deserialization or cloning. The _760_188 property returns it.
	''' </summary>
	Private dt760_188 As _760_188DataTable 
	
	
	''' <summary>
	''' Builds a fresh set with its name, constraint enforcement and the empty typed table holding
	''' all its columns.
	''' </summary>
	Sub New()
		Call InitClass
	End Sub
	
	''' <summary>
	''' Deserialization path. The table is rebuilt from the stored schema when one is present, and
	''' otherwise the set is built as new. In both cases GetSerializationData then loads the
	''' serialized row data into the tables that now exist.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

		' SerializationInfo.GetValue raises an exception when the info has no "XmlSchema" entry at
		' all, so the Else branch covers only an entry stored as Nothing.
		If Not (strSchema Is Nothing) Then
			' The schema is read into a scratch DataSet first, so that the table, the set name and
			' the constraint flag can be taken from it.
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			If (Not (ds.Tables("760_188")) Is Nothing) Then
				' The typed table is added empty and before Merge, so Merge finds a table with the
				' same name and fills this typed instance instead of adding a plain DataTable. The
				' constructor used here copies only the name. The columns arrive through Merge,
				' because MissingSchemaAction.Add creates each column the schema has and the
				' target lacks.
				Me.Tables.Add(New _760_188DataTable(ds.Tables("760_188")))
			End If

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Besides filling the typed table, Merge brings in any other tables and relations held
			' in the schema.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

			' This must run after Merge. Before Merge the typed table has no columns, so InitVars
			' would bind every column field to Nothing.
			Call InitVars

		Else
			' Without a schema, the set falls back to the same setup as the public constructor.
			Call InitClass

		End If
		
		GetSerializationData(info, context)	
	End Sub 
	
	
	''' <summary>
	''' Looks the table up by name and rebinds its column fields. If the set holds no table
	''' "760_188", the field stays Nothing, the table's InitVars is skipped, and the _760_188
	''' property returns Nothing.
	''' </summary>
	Friend Sub InitVars()

		dt760_188 = CType(Me.Tables("760_188"),_760_188DataTable )
		If Not (dt760_188 Is Nothing) Then
			dt760_188.InitVars
		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_188"
		' With EnforceConstraints True, the unique constraint built in the table's InitClass is
		' checked whenever rows are added or key values change.
		Me.EnforceConstraints = True
		
		dt760_188 = New _760_188DataTable 
		Me.Tables.Add(dt760_188)
		
	End Sub
	
	''' <summary>
	''' Tables and relations are not persisted as properties of the set. The typed table is
	''' recreated by the constructors instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False 
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False 
	End Function
		
	''' <summary>
	''' Returns the first table whose runtime type is exactly objtype, because Type.Equals compares
	''' exact types and a subclass does not match. For example, GetType(_760_188DataTable) yields
	''' the typed table, and a type with no matching table yields Nothing.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim tb As DataTable
		For Each tb In Me.Tables 
			If tb.GetType.Equals(objtype) Then
				Return tb
			End If
		Next
		Return Nothing
	End Function
	
	
	''' <summary>
	''' Gives typed access to the table without a name lookup. It reflects whatever InitClass or the
	''' last InitVars stored.
	''' </summary>
	Public ReadOnly Property _760_188() As _760_188DataTable
		Get
			Return dt760_188
		End Get
	End Property
		
	Public Overrides Function Clone() As DataSet
		Dim DSTemp As ds760_188
		
		' The clone's column fields do not yet point at bridator own columns. InitVars rebinds them by
		' name before the clone is handed out.
		DSTemp = CType(MyBase.Clone, ds760_188)
		DSTemp.InitVars
		Return DSTemp
	End Function

	''' <summary>
	''' Typed table. It keeps one cached DataColumn field per column, builds those columns in
	''' InitClass or rebinds them in InitVars, creates _760_188Row objects for its rows, enumerates
	''' its rows and finds a row by its five-part key.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_188DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Holds one field per column, in the order InitClass adds them. Row properties reach each
		''' column through these fields via the matching Column property, which avoids a name lookup
		''' on every access.
		''' </summary>
		Private dcFLAG As DataColumn 
		Private dcDatVar As DataColumn 
		Private dcOraVar As DataColumn 
		Private dcFlagEdit As DataColumn 
		Private dcChiavePadreDic As DataColumn 
		Private dcChiavePadreCustom As DataColumn 
		Private dcChiaveCustom As DataColumn 
		Private dcCalc_RJ As DataColumn 
		Private dcDenomNave As DataColumn 
		Private dcNumReg As DataColumn 
		Private dcCodComIscr As DataColumn 
		Private dcComIscr As DataColumn 
		Private dcCapIscr As DataColumn 
		Private dcNumIMO As DataColumn 
		Private dcCodEst As DataColumn 
		Private dcDesEst As DataColumn 
		Private dcCategTipo As DataColumn 
		Private dcNominativoInt As DataColumn 
		Private dcNumCad As DataColumn 
		Private dcGG As DataColumn 
		Private dcCodFisFondo As DataColumn 
		Private dcImpAnnuo As DataColumn 
		Private dcCodice As DataColumn 
		Private dcCodFisA As DataColumn 
		Private dcStazzaLorda As DataColumn 
		Private dcStazzaNetta As DataColumn 
		Private dcReddG As DataColumn 
		Private dcNumG As DataColumn 
		Private dcReddito As DataColumn 
		Private dcOpStra As DataColumn 
		Private dcCodFisB As DataColumn 
		Private dcSys_NumArc As DataColumn 
		Private dcSys_Identity As DataColumn 
		Private dcSys_NumDic As DataColumn 
		
		
		''' <summary>
		''' Used when a set is built new, and it defines all columns. The five settings after
		''' InitClass are stored on the base class, and their use lies with DataTableBase.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_188")
			
			Call InitClass
			
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0			
			ProgramNs = "lannodor"
		End Sub
		
		''' <summary>
		''' Takes only the name from the given table, so no columns are created and no column fields
		''' are bound. The caller must supply the columns, as the deserialization path does through
		''' Merge, and then call InitVars. The settings below repeat those of the parameterless
		''' constructor and must be kept the same.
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
		''' Binds each column field by name. A column absent from the table leaves bridator field
		''' Nothing, and the matching row property then fails when used.
		''' </summary>
		Friend Sub InitVars()
		
			dcFLAG = Columns("FLAG") 
			dcDatVar = Columns("DatVar") 
			dcOraVar = Columns("OraVar") 
			dcFlagEdit = Columns("FlagEdit") 
			dcChiavePadreDic = Columns("ChiavePadreDic") 
			dcChiavePadreCustom = Columns("ChiavePadreCustom") 
			dcChiaveCustom = Columns("ChiaveCustom") 
			dcCalc_RJ = Columns("Calc_RJ") 
			dcDenomNave = Columns("DenomNave") 
			dcNumReg = Columns("NumReg") 
			dcCodComIscr = Columns("CodComIscr") 
			dcComIscr = Columns("ComIscr") 
			dcCapIscr = Columns("CapIscr") 
			dcNumIMO = Columns("NumIMO") 
			dcCodEst = Columns("CodEst") 
			dcDesEst = Columns("DesEst") 
			dcCategTipo = Columns("CategTipo") 
			dcNominativoInt = Columns("NominativoInt") 
			dcNumCad = Columns("NumCad") 
			dcGG = Columns("GG") 
			dcCodFisFondo = Columns("CodFisFondo") 
			dcImpAnnuo = Columns("ImpAnnuo") 
			dcCodice = Columns("Codice") 
			dcCodFisA = Columns("CodFisA") 
			dcStazzaLorda = Columns("StazzaLorda") 
			dcStazzaNetta = Columns("StazzaNetta") 
			dcReddG = Columns("ReddG") 
			dcNumG = Columns("NumG") 
			dcReddito = Columns("Reddito") 
			dcOpStra = Columns("OpStra") 
			dcCodFisB = Columns("CodFisB") 
			dcSys_NumArc = Columns("Sys_NumArc") 
			dcSys_Identity = Columns("Sys_Identity") 
			dcSys_NumDic = Columns("Sys_NumDic") 
		End Sub
		
		''' <summary>
		''' Defines every column in a fixed order, together with bridator type and string length. The key
		''' columns and Sys_Identity must exist before the constraint at the end refers to them.
		''' </summary>
		Private Sub InitClass()
		
			' MaxLength makes the table refuse longer strings. With MaxLength 1, setting FLAG to
			' "AB" raises an ArgumentException and the value is not stored.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)

			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)

			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)

			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)

			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcChiavePadreDic.MaxLength = 4
			' The "PK" extended property is only a tag kept on the column for other code to read,
			' and it creates no constraint. Three columns carry the tag, while the unique
			' constraint at the end covers five columns.
			dcChiavePadreDic.ExtendedProperties.Add("PK",True)
			Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK",True)
			Columns.Add(dcChiavePadreCustom)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK",True)
			Columns.Add(dcChiaveCustom)

			' Short columns have no MaxLength. The row setter for this column admits only 0 and 1.
			dcCalc_RJ = New DataColumn("Calc_RJ", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcCalc_RJ)

			dcDenomNave = New DataColumn("DenomNave", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcDenomNave.MaxLength = 60
			Columns.Add(dcDenomNave)

			dcNumReg = New DataColumn("NumReg", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcNumReg.MaxLength = 5
			Columns.Add(dcNumReg)

			dcCodComIscr = New DataColumn("CodComIscr", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCodComIscr.MaxLength = 4
			Columns.Add(dcCodComIscr)

			dcComIscr = New DataColumn("ComIscr", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcComIscr.MaxLength = 28
			Columns.Add(dcComIscr)

			dcCapIscr = New DataColumn("CapIscr", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCapIscr.MaxLength = 5
			Columns.Add(dcCapIscr)

			dcNumIMO = New DataColumn("NumIMO", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcNumIMO.MaxLength = 7
			Columns.Add(dcNumIMO)

			dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCodEst.MaxLength = 3
			Columns.Add(dcCodEst)

			dcDesEst = New DataColumn("DesEst", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcDesEst.MaxLength = 25
			Columns.Add(dcDesEst)

			dcCategTipo = New DataColumn("CategTipo", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCategTipo.MaxLength = 40
			Columns.Add(dcCategTipo)

			dcNominativoInt = New DataColumn("NominativoInt", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcNominativoInt.MaxLength = 13
			Columns.Add(dcNominativoInt)

			dcNumCad = New DataColumn("NumCad", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcNumCad)

			dcGG = New DataColumn("GG", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcGG)

			dcCodFisFondo = New DataColumn("CodFisFondo", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCodFisFondo.MaxLength = 11
			Columns.Add(dcCodFisFondo)

			' ImpAnnuo, ReddG and Reddito are Long columns. Their row getters use GetFieldlong and
			' also have an overload that takes bolNegative.
			dcImpAnnuo = New DataColumn("ImpAnnuo", GetType(Long), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcImpAnnuo)

			' The row setter for Codice admits only 0, 1 and 2.
			dcCodice = New DataColumn("Codice", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcCodice)

			dcCodFisA = New DataColumn("CodFisA", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCodFisA.MaxLength = 16
			Columns.Add(dcCodFisA)

			' StazzaLorda and StazzaNetta are Decimal columns, and their row getters use
			' GetFieldDec.
			dcStazzaLorda = New DataColumn("StazzaLorda", GetType(Decimal), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcStazzaLorda)

			dcStazzaNetta = New DataColumn("StazzaNetta", GetType(Decimal), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcStazzaNetta)

			dcReddG = New DataColumn("ReddG", GetType(Long), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcReddG)

			dcNumG = New DataColumn("NumG", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcNumG)

			dcReddito = New DataColumn("Reddito", GetType(Long), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcReddito)

			' The row setter for OpStra admits only 0 through 3.
			dcOpStra = New DataColumn("OpStra", GetType(Short), Nothing, System.Data.MappingType.Element) 
			Columns.Add(dcOpStra)

			dcCodFisB = New DataColumn("CodFisB", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcCodFisB.MaxLength = 11
			Columns.Add(dcCodFisB)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element) 
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)

			' Each row created through NewRow takes the next auto-increment value, starting at 1
			' and stepping by 1. The first three new rows therefore get 1, 2 and 3.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element) 
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)

			' This column accepts no DBNull and has no default value, so Sys_NumDic must be set on
			' a row before it is added to the table, or the add fails.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element) 
			dcSys_NumDic.AllowDBNull = False
			Columns.Add(dcSys_NumDic)

			' The final True makes this constraint the primary key, which Rows.Find in FindByKey
			' needs, and it also sets AllowDBNull False on all five columns. The column order here
			' is the order in which FindByKey passes its values. While EnforceConstraints is True,
			' a repeated combination of the five values is refused with a ConstraintException.
			Constraints.Add(New UniqueConstraint("Uqc760_188", New DataColumn() { dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity }, True))
	
		End Sub
		
		
		''' <summary>
		''' The Column properties return the cached fields unchanged. They are Nothing until
		''' InitClass or InitVars has run.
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

		Public ReadOnly Property Calc_RJColumn() As DataColumn 
			Get
				Return dcCalc_RJ
			End Get
		End Property

		Public ReadOnly Property DenomNaveColumn() As DataColumn 
			Get
				Return dcDenomNave
			End Get
		End Property

		Public ReadOnly Property NumRegColumn() As DataColumn 
			Get
				Return dcNumReg
			End Get
		End Property

		Public ReadOnly Property CodComIscrColumn() As DataColumn 
			Get
				Return dcCodComIscr
			End Get
		End Property

		Public ReadOnly Property ComIscrColumn() As DataColumn 
			Get
				Return dcComIscr
			End Get
		End Property

		Public ReadOnly Property CapIscrColumn() As DataColumn 
			Get
				Return dcCapIscr
			End Get
		End Property

		Public ReadOnly Property NumIMOColumn() As DataColumn 
			Get
				Return dcNumIMO
			End Get
		End Property

		Public ReadOnly Property CodEstColumn() As DataColumn 
			Get
				Return dcCodEst
			End Get
		End Property

		Public ReadOnly Property DesEstColumn() As DataColumn 
			Get
				Return dcDesEst
			End Get
		End Property

		Public ReadOnly Property CategTipoColumn() As DataColumn 
			Get
				Return dcCategTipo
			End Get
		End Property

		Public ReadOnly Property NominativoIntColumn() As DataColumn 
			Get
				Return dcNominativoInt
			End Get
		End Property

		Public ReadOnly Property NumCadColumn() As DataColumn 
			Get
				Return dcNumCad
			End Get
		End Property

		Public ReadOnly Property GGColumn() As DataColumn 
			Get
				Return dcGG
			End Get
		End Property

		Public ReadOnly Property CodFisFondoColumn() As DataColumn 
			Get
				Return dcCodFisFondo
			End Get
		End Property

		Public ReadOnly Property ImpAnnuoColumn() As DataColumn 
			Get
				Return dcImpAnnuo
			End Get
		End Property

		Public ReadOnly Property CodiceColumn() As DataColumn 
			Get
				Return dcCodice
			End Get
		End Property

		Public ReadOnly Property CodFisAColumn() As DataColumn 
			Get
				Return dcCodFisA
			End Get
		End Property

		Public ReadOnly Property StazzaLordaColumn() As DataColumn 
			Get
				Return dcStazzaLorda
			End Get
		End Property

		Public ReadOnly Property StazzaNettaColumn() As DataColumn 
			Get
				Return dcStazzaNetta
			End Get
		End Property

		Public ReadOnly Property ReddGColumn() As DataColumn 
			Get
				Return dcReddG
			End Get
		End Property

		Public ReadOnly Property NumGColumn() As DataColumn 
			Get
				Return dcNumG
			End Get
		End Property

		Public ReadOnly Property RedditoColumn() As DataColumn 
			Get
				Return dcReddito
			End Get
		End Property

		Public ReadOnly Property OpStraColumn() As DataColumn 
			Get
				Return dcOpStra
			End Get
		End Property

		Public ReadOnly Property CodFisBColumn() As DataColumn 
			Get
				Return dcCodFisB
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
		''' Matches Rows.Count, so an empty table gives 0.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count 
			End Get
		End Property
		
		''' <summary>
		''' The index is zero-based over Rows in their current order, and an out-of-range index
		''' raises IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every
		''' row a _760_188Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_188Row
			Get
				Return CType(Rows(index), _760_188Row)
			End Get
		End Property
		
		
		''' <summary>
		''' The rows are not copied. InitVars points the copy's fields at its own columns, so its
		''' row properties do not touch this table's columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable 
			Dim DTTemp As _760_188DataTable
			
			DTTemp =  CType(MyBase.Clone, _760_188DataTable)
			DTTemp.InitVars
			Return DTTemp
		End Function

		''' <summary>
		''' The row that NewRow returns through NewRowFromBuilder is detached. It already carries
		''' the next Sys_Identity value, but it is not part of the table until Add_760_188Row.
		''' </summary>
		Public Function New_760_188Row() As _760_188Row
			Return CType(NewRow(), _760_188Row)	
		End Function

		''' <summary>
		''' Rows.Remove takes the row out at once and leaves no Deleted row behind, so later change
		''' tracking does not see the removal as a pending delete.
		''' </summary>
		Public Sub Remove_760_188Row(ByVal row As _760_188Row)
			Rows.Remove( row)
		End Sub
		
		''' <summary>
		''' Adding applies the constraints. A repeated five-part key or an unset Sys_NumDic makes
		''' the add fail, and the row stays detached.
		''' </summary>
		Public Sub Add_760_188Row (ByVal row As _760_188Row)
			Rows.Add( row)
		End Sub

		''' <summary>
		''' Enumerates the DataRow objects in Rows, so For Each over the table yields each row, and
		''' each one can be cast to _760_188Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' The framework calls this from NewRow and when it loads rows, which makes every row of
		''' this table a _760_188Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_188Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_188Row)
		End Function
		
''' <summary>
''' The values must follow the column order of Uqc760_188. The call returns Nothing when no row
''' holds all five values, and Rows.Find fails if the primary key has been removed.
''' </summary>
Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_188Row 
			Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_188Row)
End Function

	End Class
	
	
	''' <summary>
	''' Typed row. It caches its table on creation and reads and writes each column through base
	''' helpers, passing the column's current value and its name.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_188Row
		Inherits DataRowBase
		
		Private dt760_188 As _760_188DataTable 
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			
			' Me.Table is the table whose NewRowFromBuilder created this row, so the cast holds.
			dt760_188 = CType(Me.Table, _760_188DataTable)
		End Sub
		
		
		''' <summary>
		''' Each getter uses the helper that matches the column's type: GetFieldString,
		''' GetFieldShort, GetFieldlong, GetFieldDec or GetFieldInt. Each setter passes the value to
		''' SetField for the same column.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt760_188.FLAGColumn),dt760_188.FLAGColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.FLAGColumn), Value, dt760_188.FLAGColumn.ColumnName )
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_188.DatVarColumn),dt760_188.DatVarColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.DatVarColumn), Value, dt760_188.DatVarColumn.ColumnName )
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_188.OraVarColumn),dt760_188.OraVarColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.OraVarColumn), Value, dt760_188.OraVarColumn.ColumnName )
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_188.FlagEditColumn),dt760_188.FlagEditColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.FlagEditColumn), Value, dt760_188.FlagEditColumn.ColumnName )
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_188.ChiavePadreDicColumn),dt760_188.ChiavePadreDicColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.ChiavePadreDicColumn), Value, dt760_188.ChiavePadreDicColumn.ColumnName )
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_188.ChiavePadreCustomColumn),dt760_188.ChiavePadreCustomColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.ChiavePadreCustomColumn), Value, dt760_188.ChiavePadreCustomColumn.ColumnName )
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_188.ChiaveCustomColumn),dt760_188.ChiaveCustomColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.ChiaveCustomColumn), Value, dt760_188.ChiaveCustomColumn.ColumnName )
			End Set
		End Property

		Public Property Calc_RJ() As Short
			Get
				Return GetFieldShort(Me(dt760_188.Calc_RJColumn),dt760_188.Calc_RJColumn.ColumnName )
			End Get
			Set
				' Value is a Short, so bridator text never contains "|". The substring test therefore
				' passes only the listed values. For example, 1 is accepted, while 10 is refused
				' because "10" does not occur in "0|1". A refused value shows a message box and
				' leaves the stored value unchanged. No exception is raised, so the caller cannot
				' tell that the value was refused.
				If Not ("0|1").Contains(Value.ToString())  Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_RJ della tabella 760_188", Value.ToString()))
					Exit property
				End if	
				Me.SetField(Me(dt760_188.Calc_RJColumn), Value, dt760_188.Calc_RJColumn.ColumnName )
			End Set
		End Property

		Public Property DenomNave() As String
			Get
				Return GetFieldString(Me(dt760_188.DenomNaveColumn),dt760_188.DenomNaveColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.DenomNaveColumn), Value, dt760_188.DenomNaveColumn.ColumnName )
			End Set
		End Property

		Public Property NumReg() As String
			Get
				Return GetFieldString(Me(dt760_188.NumRegColumn),dt760_188.NumRegColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.NumRegColumn), Value, dt760_188.NumRegColumn.ColumnName )
			End Set
		End Property

		Public Property CodComIscr() As String
			Get
				Return GetFieldString(Me(dt760_188.CodComIscrColumn),dt760_188.CodComIscrColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CodComIscrColumn), Value, dt760_188.CodComIscrColumn.ColumnName )
			End Set
		End Property

		Public Property ComIscr() As String
			Get
				Return GetFieldString(Me(dt760_188.ComIscrColumn),dt760_188.ComIscrColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.ComIscrColumn), Value, dt760_188.ComIscrColumn.ColumnName )
			End Set
		End Property

		Public Property CapIscr() As String
			Get
				Return GetFieldString(Me(dt760_188.CapIscrColumn),dt760_188.CapIscrColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CapIscrColumn), Value, dt760_188.CapIscrColumn.ColumnName )
			End Set
		End Property

		Public Property NumIMO() As String
			Get
				Return GetFieldString(Me(dt760_188.NumIMOColumn),dt760_188.NumIMOColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.NumIMOColumn), Value, dt760_188.NumIMOColumn.ColumnName )
			End Set
		End Property

		Public Property CodEst() As String
			Get
				Return GetFieldString(Me(dt760_188.CodEstColumn),dt760_188.CodEstColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CodEstColumn), Value, dt760_188.CodEstColumn.ColumnName )
			End Set
		End Property

		Public Property DesEst() As String
			Get
				Return GetFieldString(Me(dt760_188.DesEstColumn),dt760_188.DesEstColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.DesEstColumn), Value, dt760_188.DesEstColumn.ColumnName )
			End Set
		End Property

		Public Property CategTipo() As String
			Get
				Return GetFieldString(Me(dt760_188.CategTipoColumn),dt760_188.CategTipoColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CategTipoColumn), Value, dt760_188.CategTipoColumn.ColumnName )
			End Set
		End Property

		Public Property NominativoInt() As String
			Get
				Return GetFieldString(Me(dt760_188.NominativoIntColumn),dt760_188.NominativoIntColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.NominativoIntColumn), Value, dt760_188.NominativoIntColumn.ColumnName )
			End Set
		End Property

		Public Property NumCad() As Short
			Get
				Return GetFieldShort(Me(dt760_188.NumCadColumn),dt760_188.NumCadColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.NumCadColumn), Value, dt760_188.NumCadColumn.ColumnName )
			End Set
		End Property

		Public Property GG() As Short
			Get
				Return GetFieldShort(Me(dt760_188.GGColumn),dt760_188.GGColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.GGColumn), Value, dt760_188.GGColumn.ColumnName )
			End Set
		End Property

		Public Property CodFisFondo() As String
			Get
				Return GetFieldString(Me(dt760_188.CodFisFondoColumn),dt760_188.CodFisFondoColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CodFisFondoColumn), Value, dt760_188.CodFisFondoColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' The parameterless getter passes False, so ImpAnnuo returns the same result as
		''' ImpAnnuo(False). The same holds for StazzaLorda, StazzaNetta, ReddG and Reddito.
		''' </summary>
		Public Property ImpAnnuo() As Long
			Get
				Return GetFieldlong(Me(dt760_188.ImpAnnuoColumn),dt760_188.ImpAnnuoColumn.ColumnName, False )
			End Get
			Set
				Me.SetField(Me(dt760_188.ImpAnnuoColumn), Value, dt760_188.ImpAnnuoColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' This read-only overload forwards bolNegative to GetFieldlong unchanged. It has no
		''' setter, so writes go through the parameterless property.
		''' </summary>
		Public ReadOnly Property ImpAnnuo(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_188.ImpAnnuoColumn),dt760_188.ImpAnnuoColumn.ColumnName , bolNegative)
			End Get
		End Property

		Public Property Codice() As Short
			Get
				Return GetFieldShort(Me(dt760_188.CodiceColumn),dt760_188.CodiceColumn.ColumnName )
			End Get
			Set
				' Uses the same substring test as Calc_RJ, against "0|1|2". The value 2 passes,
				' while 12 is refused because "12" does not occur in that text, and -1 is refused
				' as well.
				If Not ("0|1|2").Contains(Value.ToString())  Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Codice della tabella 760_188", Value.ToString()))
					Exit property
				End if	
				Me.SetField(Me(dt760_188.CodiceColumn), Value, dt760_188.CodiceColumn.ColumnName )
			End Set
		End Property

		Public Property CodFisA() As String
			Get
				Return GetFieldString(Me(dt760_188.CodFisAColumn),dt760_188.CodFisAColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CodFisAColumn), Value, dt760_188.CodFisAColumn.ColumnName )
			End Set
		End Property

		Public Property StazzaLorda() As Decimal
			Get
				Return GetFieldDec(Me(dt760_188.StazzaLordaColumn),dt760_188.StazzaLordaColumn.ColumnName, False )
			End Get
			Set
				Me.SetField(Me(dt760_188.StazzaLordaColumn), Value, dt760_188.StazzaLordaColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' Forwards bolNegative to GetFieldDec and has no setter.
		''' </summary>
		Public ReadOnly Property StazzaLorda(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_188.StazzaLordaColumn),dt760_188.StazzaLordaColumn.ColumnName , bolNegative)
			End Get
		End Property

		Public Property StazzaNetta() As Decimal
			Get
				Return GetFieldDec(Me(dt760_188.StazzaNettaColumn),dt760_188.StazzaNettaColumn.ColumnName, False )
			End Get
			Set
				Me.SetField(Me(dt760_188.StazzaNettaColumn), Value, dt760_188.StazzaNettaColumn.ColumnName )
			End Set
		End Property

		Public ReadOnly Property StazzaNetta(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_188.StazzaNettaColumn),dt760_188.StazzaNettaColumn.ColumnName , bolNegative)
			End Get
		End Property

		Public Property ReddG() As Long
			Get
				Return GetFieldlong(Me(dt760_188.ReddGColumn),dt760_188.ReddGColumn.ColumnName, False )
			End Get
			Set
				Me.SetField(Me(dt760_188.ReddGColumn), Value, dt760_188.ReddGColumn.ColumnName )
			End Set
		End Property

		Public ReadOnly Property ReddG(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_188.ReddGColumn),dt760_188.ReddGColumn.ColumnName , bolNegative)
			End Get
		End Property

		Public Property NumG() As Short
			Get
				Return GetFieldShort(Me(dt760_188.NumGColumn),dt760_188.NumGColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.NumGColumn), Value, dt760_188.NumGColumn.ColumnName )
			End Set
		End Property

		Public Property Reddito() As Long
			Get
				Return GetFieldlong(Me(dt760_188.RedditoColumn),dt760_188.RedditoColumn.ColumnName, False )
			End Get
			Set
				Me.SetField(Me(dt760_188.RedditoColumn), Value, dt760_188.RedditoColumn.ColumnName )
			End Set
		End Property

		Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_188.RedditoColumn),dt760_188.RedditoColumn.ColumnName , bolNegative)
			End Get
		End Property

		Public Property OpStra() As Short
			Get
				Return GetFieldShort(Me(dt760_188.OpStraColumn),dt760_188.OpStraColumn.ColumnName )
			End Get
			Set
				' Tests against "0|1|2|3". The value 3 passes, while 4 and 23 are refused, because
				' a "|" separates every digit and so "23" never occurs.
				If Not ("0|1|2|3").Contains(Value.ToString())  Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpStra della tabella 760_188", Value.ToString()))
					Exit property
				End if	
				Me.SetField(Me(dt760_188.OpStraColumn), Value, dt760_188.OpStraColumn.ColumnName )
			End Set
		End Property

		Public Property CodFisB() As String
			Get
				Return GetFieldString(Me(dt760_188.CodFisBColumn),dt760_188.CodFisBColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.CodFisBColumn), Value, dt760_188.CodFisBColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' Sys_NumArc is part of the five-part key and holds at most 3 characters.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_188.Sys_NumArcColumn),dt760_188.Sys_NumArcColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.Sys_NumArcColumn), Value, dt760_188.Sys_NumArcColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' Setting Sys_Identity by hand replaces the auto-increment value. A value that makes the
		''' five-part key repeat is refused while constraints are enforced.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_188.Sys_IdentityColumn),dt760_188.Sys_IdentityColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.Sys_IdentityColumn), Value, dt760_188.Sys_IdentityColumn.ColumnName )
			End Set
		End Property

		''' <summary>
		''' Must be set before the row is added, because the column allows no DBNull and has no
		''' default value.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_188.Sys_NumDicColumn),dt760_188.Sys_NumDicColumn.ColumnName )
			End Get
			Set
				Me.SetField(Me(dt760_188.Sys_NumDicColumn), Value, dt760_188.Sys_NumDicColumn.ColumnName )
			End Set
		End Property

	End Class
	
End Class
