' Defines a typed DataSet that holds one table, "760_335", together with its typed DataTable and
' DataRow classes. The dataset builds that table in one of two ways: from code through InitClass,
' or on deserialization from an XML schema stored under "XmlSchema". In both cases InitVars then
' binds the cached column fields to the table's columns by name. The table creates its rows
' through NewRowFromBuilder, and each row keeps a reference to its typed table, so its properties
' read and write cells through that table's column fields. InitVars must run on any path that
' creates columns outside the table's own InitClass, such as deserialization or Clone; otherwise
' the column fields stay Nothing.
Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_335
	Inherits DataSetBase

	''' <summary>
	''' Holds the dataset's single typed table and is what the _760_335 property returns. InitClass
	''' or InitVars sets it, and it stays Nothing if a deserialized schema had no table named
	''' "760_335".
	''' </summary>
	Private dt760_335 As _760_335DataTable

	''' <summary>
	''' Builds the schema from code with no rows, so a new instance is immediately ready for rows to
	''' be added.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me.InitClass
	End Sub

	''' <summary>
	''' Rebuilds the dataset when it is deserialized. The schema comes first, then the data, so that
	''' the rows land in typed tables.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()
		' SerializationInfo.GetValue throws SerializationException when the "XmlSchema" entry is
		' absent, so the Else branch only runs when the stored value is Nothing.
		Dim strSchema As String =CType(info.GetValue("XmlSchema", GetType(System.String)),System.String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As DataSet =New DataSet
			' Only the schema is read into the scratch DataSet at this point; it holds no rows.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("760_335")) Is Nothing) Then
				' This wraps only the name and adds an empty typed table, so the Merge below can
				' fill bridator columns from the schema.
				Me.Tables.Add(New _760_335DataTable(ds.Tables("760_335")))
			End If
			MyBase.DataSetName=ds.DataSetName
			MyBase.EnforceConstraints=ds.EnforceConstraints
			' With preserveChanges False and MissingSchemaAction.Add, the merge copies the scratch
			' schema's columns and constraints into the typed table added above.
			MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' The columns only exist after the merge, so the fields have to be bound here rather
			' than earlier.
			Me.InitVars
		Else
			' With no stored schema the table is built from code, exactly as the default
			' constructor does.
			Me.InitClass
		End If
		' Loads the serialized table data last, once the tables it fills already exist.
		MyBase.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Looks the table up by name in the current Tables collection, so it also works after Merge or
	''' Clone have replaced the table instance.
	''' </summary>
	Friend Sub InitVars()
		Me.dt760_335=CType(Me.Tables("760_335"), _760_335DataTable)
		' Tables("760_335") returns Nothing when the name is absent, and the guard skips column
		' binding in that case.
		If (Not (Me.dt760_335) Is Nothing) Then
			Me.dt760_335.InitVars()
		End If
	End Sub

	''' <summary>
	''' The table's own constructor builds all columns and the unique constraint, so adding it here
	''' completes the schema.
	''' </summary>
	Private Sub InitClass()
		MyBase.DataSetName="ds760_335"
		' With constraints enforced, the table's unique key is checked on every row add or key
		' change, not only when constraints are later switched on.
		MyBase.EnforceConstraints=true
		Me.dt760_335=New _760_335DataTable
		Me.Tables.Add(Me.dt760_335)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection from being persisted as a property, since both
	''' constructors rebuild it themselves.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Scans the tables in order and returns the first whose runtime type equals objtype exactly,
	''' or Nothing if none does. For example, GetType(_760_335DataTable) finds the table, but
	''' GetType(DataTableBase) returns Nothing because Equals does not match base types.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim objDt As System.Data.DataTable 
		For Each objDt In Me.Tables
			If objDt.GetType.Equals(objtype) Then
				Return CType(objDt,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property [_760_335]() As _760_335DataTable
		Get
			Return Me.dt760_335
		End Get
	End Property

	Public Overrides Function Clone() As DataSet
		' The cloned instance gets bridator own tables, so InitVars rebinds bridator field to them. The
		' clone carries the schema but no rows.
		Dim cln As ds760_335 =CType(MyBase.Clone,ds760_335)
		' InitVars reads the table back by name from the clone's own collection, so the clone's
		' _760_335 property returns the clone's table and not this one.
		cln.InitVars
		Return cln
	End Function

	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _760_335DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Each column field is set by InitClass when the table is built from code, or by InitVars
		''' when its columns come from a merge or a clone. The matching property returns that field.
		''' </summary>
		Private dcFLAG As DataColumn

		Private dcDatVar As DataColumn

		Private dcOraVar As DataColumn

		Private dcFlagEdit As DataColumn

		Private dcChiavePadreDic As DataColumn

		Private dcChiavePadreCustom As DataColumn

		Private dcChiaveCustom As DataColumn

		Private dcProvenienza As DataColumn

		Private dcCalcolo As DataColumn

		Private dcCodFisC1 As DataColumn

		Private dcCodZFU As DataColumn

		Private dcReddFruito As DataColumn

		Private dcCodFisC4 As DataColumn

		Private dcAmmAgev As DataColumn

		Private dcAmmUtAcc As DataColumn

		Private dcDifferenza As DataColumn

		Private dcSys_NumArc As DataColumn

		Private dcSys_Identity As DataColumn

		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Builds the full schema from code, then sets the DataTableBase properties to fixed
		''' literals.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_335")
			Me.InitClass
			Me.NomeDatabase="BNSTUDIO-2023"
			Me.YearForDbUnico="2023"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="lannodor"
		End Sub

		''' <summary>
		''' Takes only the TableName from the argument and ignores its columns and rows; the fields
		''' stay Nothing until InitVars runs.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase="BNSTUDIO-2023"
			Me.YearForDbUnico="2023"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="lannodor"
		End Sub

		''' <summary>
		''' The DataColumnCollection string indexer returns Nothing for a name it does not contain,
		''' so a column missing from a merged schema leaves its field Nothing rather than raising an
		''' error here.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG=MyBase.Columns("FLAG")
			Me.dcDatVar=MyBase.Columns("DatVar")
			Me.dcOraVar=MyBase.Columns("OraVar")
			Me.dcFlagEdit=MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic=MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom=MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom=MyBase.Columns("ChiaveCustom")
			Me.dcProvenienza=MyBase.Columns("Provenienza")
			Me.dcCalcolo=MyBase.Columns("Calcolo")
			Me.dcCodFisC1=MyBase.Columns("CodFisC1")
			Me.dcCodZFU=MyBase.Columns("CodZFU")
			Me.dcReddFruito=MyBase.Columns("ReddFruito")
			Me.dcCodFisC4=MyBase.Columns("CodFisC4")
			Me.dcAmmAgev=MyBase.Columns("AmmAgev")
			Me.dcAmmUtAcc=MyBase.Columns("AmmUtAcc")
			Me.dcDifferenza=MyBase.Columns("Differenza")
			Me.dcSys_NumArc=MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity=MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic=MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Columns are added in a fixed order. Every string column gets a MaxLength, and assigning
		''' a longer string raises ArgumentException; for example, "AB" is rejected by FLAG, whose
		''' limit is 1.
		''' </summary>
		Private Sub InitClass()
			Me.dcFLAG=New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength=1
			MyBase.Columns.Add(Me.dcFLAG)
			Me.dcDatVar=New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength=6
			MyBase.Columns.Add(Me.dcDatVar)
			Me.dcOraVar=New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength=4
			MyBase.Columns.Add(Me.dcOraVar)
			Me.dcFlagEdit=New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength=1
			MyBase.Columns.Add(Me.dcFlagEdit)
			Me.dcChiavePadreDic=New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength=4
			' The "PK" extended property is only metadata on the column. Uniqueness itself comes
			' from the constraint at the end of this method, which also includes Sys_NumArc and
			' Sys_Identity, although neither of those carries this mark.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcChiavePadreDic)
			Me.dcChiavePadreCustom=New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength=3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcChiavePadreCustom)
			Me.dcChiaveCustom=New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength=3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcChiaveCustom)
			' The Int16 columns Provenienza and Calcolo have no column-level restriction, so
			' values outside the row setters' lists can still be stored through the DataRow
			' indexer.
			Me.dcProvenienza=New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcProvenienza)
			Me.dcCalcolo=New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCalcolo)
			Me.dcCodFisC1=New DataColumn("CodFisC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodFisC1.MaxLength=11
			MyBase.Columns.Add(Me.dcCodFisC1)
			Me.dcCodZFU=New DataColumn("CodZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodZFU.MaxLength=2
			MyBase.Columns.Add(Me.dcCodZFU)
			' ReddFruito, AmmAgev, AmmUtAcc and Differenza are Int64 columns with no default, so a
			' new row leaves them DBNull until they are set.
			Me.dcReddFruito=New DataColumn("ReddFruito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcReddFruito)
			Me.dcCodFisC4=New DataColumn("CodFisC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodFisC4.MaxLength=11
			MyBase.Columns.Add(Me.dcCodFisC4)
			Me.dcAmmAgev=New DataColumn("AmmAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcAmmAgev)
			Me.dcAmmUtAcc=New DataColumn("AmmUtAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcAmmUtAcc)
			Me.dcDifferenza=New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcDifferenza)
			Me.dcSys_NumArc=New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength=3
			MyBase.Columns.Add(Me.dcSys_NumArc)
			' Each NewRow call takes the next auto-increment value, 1, 2, 3 and so on, within this
			' table. That keeps the composite key distinct even when the three string key columns
			' repeat.
			Me.dcSys_Identity=New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull=false
			Me.dcSys_Identity.AutoIncrement=true
			Me.dcSys_Identity.AutoIncrementSeed=1
			Me.dcSys_Identity.AutoIncrementStep=1
			MyBase.Columns.Add(Me.dcSys_Identity)
			Me.dcSys_NumDic=New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Sys_NumDic has no default and does not allow DBNull, so Rows.Add throws
			' NoNullAllowedException if it has not been set.
			Me.dcSys_NumDic.AllowDBNull=false
			MyBase.Columns.Add(Me.dcSys_NumDic)
			' Passing True makes these five columns the table's PrimaryKey, and FindByKey's
			' Rows.Find relies on that. Two rows that match on all five values make the second add
			' fail with ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_335", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
		End Sub

		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property

		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property

		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property

		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property

		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return Me.dcChiavePadreDic
			End Get
		End Property

		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return Me.dcChiavePadreCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property ProvenienzaColumn() As DataColumn
			Get
				Return Me.dcProvenienza
			End Get
		End Property

		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return Me.dcCalcolo
			End Get
		End Property

		Public ReadOnly Property CodFisC1Column() As DataColumn
			Get
				Return Me.dcCodFisC1
			End Get
		End Property

		Public ReadOnly Property CodZFUColumn() As DataColumn
			Get
				Return Me.dcCodZFU
			End Get
		End Property

		Public ReadOnly Property ReddFruitoColumn() As DataColumn
			Get
				Return Me.dcReddFruito
			End Get
		End Property

		Public ReadOnly Property CodFisC4Column() As DataColumn
			Get
				Return Me.dcCodFisC4
			End Get
		End Property

		Public ReadOnly Property AmmAgevColumn() As DataColumn
			Get
				Return Me.dcAmmAgev
			End Get
		End Property

		Public ReadOnly Property AmmUtAccColumn() As DataColumn
			Get
				Return Me.dcAmmUtAcc
			End Get
		End Property

		Public ReadOnly Property DifferenzaColumn() As DataColumn
			Get
				Return Me.dcDifferenza
			End Get
		End Property

		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property

		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property

		''' <summary>
		''' Counts every row in the Rows collection, including rows marked Deleted that have not yet
		''' been accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' An index outside 0 to Count-1 throws IndexOutOfRangeException. The cast holds because
		''' NewRowFromBuilder creates only _760_335Row instances.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_335Row
			Get
				Return CType(MyBase.Rows(index),_760_335Row)
			End Get
		End Property

		''' <summary>
		''' DataTable.Clone copies the schema without the rows. InitVars then points the clone's
		''' column fields at its own columns instead of this table's.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_335DataTable  = CType(MyBase.Clone,_760_335DataTable)
			cln.InitVars
			Return cln
		End Function

		''' <summary>
		''' NewRow goes through NewRowFromBuilder, which is why the cast succeeds. The row is
		''' detached, with its Sys_Identity already assigned, until Add_760_335Row is called.
		''' </summary>
		Public Function New_760_335Row() As _760_335Row
			Return CType(Me.NewRow,_760_335Row)
		End Function

		''' <summary>
		''' Rows.Remove detaches the row completely instead of marking it Deleted, so no deletion
		''' remains in the table's change tracking.
		''' </summary>
		Public Sub Remove_760_335Row(ByVal row As _760_335Row)
			MyBase.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Rows.Add is where the unique key and the non-null Sys_NumDic are enforced.
		''' </summary>
		Public Overloads Sub Add_760_335Row(ByVal row As _760_335Row)
			MyBase.Rows.Add(row)
		End Sub

		''' <summary>
		''' Each item the enumerator yields is a DataRow, and callers must cast it to _760_335Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator
		End Function

		''' <summary>
		''' DataTable calls this from NewRow and when it loads rows, so every row in the table is
		''' typed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
			Return New _760_335Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_335Row)
		End Function

		''' <summary>
		''' The values must follow the primary-key column order set by the constraint. For example,
		''' FindByKey("A", "B", "C", "D", 3) returns the matching row or Nothing. Rows.Find throws
		''' MissingPrimaryKeyException if the table has no primary key.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_335Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_335Row)
		End Function
	End Class

	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _760_335Row
		Inherits DataRowBase
		''' <summary>
		''' Caches the owning typed table so that every property can reach its column fields without
		''' a cast.
		''' </summary>
		Private dt760_335 As _760_335DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' The typed table is cached once here. Every property below reads bridator columns through
			' it.
			Me.dt760_335=CType(Me.Table,_760_335DataTable)
		End Sub

		''' <summary>
		''' Each accessor passes the cell value and the column name to the DataRowBase helpers,
		''' which do the conversion and the storing.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.FLAGColumn), Me.dt760_335.FLAGColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.FLAGColumn), Value, Me.dt760_335.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.DatVarColumn), Me.dt760_335.DatVarColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.DatVarColumn), Value, Me.dt760_335.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.OraVarColumn), Me.dt760_335.OraVarColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.OraVarColumn), Value, Me.dt760_335.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.FlagEditColumn), Me.dt760_335.FlagEditColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.FlagEditColumn), Value, Me.dt760_335.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.ChiavePadreDicColumn), Me.dt760_335.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.ChiavePadreDicColumn), Value, Me.dt760_335.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.ChiavePadreCustomColumn), Me.dt760_335.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.ChiavePadreCustomColumn), Value, Me.dt760_335.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.ChiaveCustomColumn), Me.dt760_335.ChiaveCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.ChiaveCustomColumn), Value, Me.dt760_335.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Provenienza() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_335.ProvenienzaColumn), Me.dt760_335.ProvenienzaColumn.ColumnName)
			End Get
			Set(Value As Short)
				' The check is a substring test on the decimal text, so only 0, 1 and 2 pass. Any
				' other value shows a message box and is not stored, so the field keeps bridator
				' previous value and no exception reaches the caller.
				If ("0|1|2".Contains(value.ToString())=False) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_335", value.ToString()))
				Else
					Me.SetField(Me(Me.dt760_335.ProvenienzaColumn), Value, Me.dt760_335.ProvenienzaColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property Calcolo() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_335.CalcoloColumn), Me.dt760_335.CalcoloColumn.ColumnName)
			End Get
			Set(Value As Short)
				' The same substring test as Provenienza, so only 0 and 1 are stored. For example,
				' 10 becomes "10", which "0|1" does not contain, so a message is shown and the
				' field keeps its old value.
				If ("0|1".Contains(value.ToString())=False) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_335", value.ToString()))
				Else
					Me.SetField(Me(Me.dt760_335.CalcoloColumn), Value, Me.dt760_335.CalcoloColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property CodFisC1() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.CodFisC1Column), Me.dt760_335.CodFisC1Column.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.CodFisC1Column), Value, Me.dt760_335.CodFisC1Column.ColumnName)
			End Set
		End Property

		Public Property CodZFU() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.CodZFUColumn), Me.dt760_335.CodZFUColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.CodZFUColumn), Value, Me.dt760_335.CodZFUColumn.ColumnName)
			End Set
		End Property

		Public Property ReddFruito() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_335.ReddFruitoColumn), Me.dt760_335.ReddFruitoColumn.ColumnName)
			End Get
			Set(Value As Long)
				Me.SetField(Me(Me.dt760_335.ReddFruitoColumn), Value, Me.dt760_335.ReddFruitoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' A read-only overload that passes bolNegative on to GetFieldlong along with the same cell
		''' and column name. AmmAgev, AmmUtAcc and Differenza follow the same pattern.
		''' </summary>
		Public ReadOnly Property ReddFruito(ByVal bolNegative As Boolean) As Long
			Get
			  Return Me.GetFieldlong(Me(Me.dt760_335.ReddFruitoColumn), Me.dt760_335.ReddFruitoColumn.ColumnName, bolNegative)
			End Get
			End Property
			Public Property CodFisC4() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.CodFisC4Column), Me.dt760_335.CodFisC4Column.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.CodFisC4Column), Value, Me.dt760_335.CodFisC4Column.ColumnName)
			End Set
		End Property

		Public Property AmmAgev() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_335.AmmAgevColumn), Me.dt760_335.AmmAgevColumn.ColumnName)
			End Get
			Set(Value As Long)
				Me.SetField(Me(Me.dt760_335.AmmAgevColumn), Value, Me.dt760_335.AmmAgevColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property AmmAgev(ByVal bolNegative As Boolean) As Long
			Get
			  Return Me.GetFieldlong(Me(Me.dt760_335.AmmAgevColumn), Me.dt760_335.AmmAgevColumn.ColumnName, bolNegative)
			End Get
			End Property
			Public Property AmmUtAcc() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_335.AmmUtAccColumn), Me.dt760_335.AmmUtAccColumn.ColumnName)
			End Get
			Set(Value As Long)
				Me.SetField(Me(Me.dt760_335.AmmUtAccColumn), Value, Me.dt760_335.AmmUtAccColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property AmmUtAcc(ByVal bolNegative As Boolean) As Long
			Get
			  Return Me.GetFieldlong(Me(Me.dt760_335.AmmUtAccColumn), Me.dt760_335.AmmUtAccColumn.ColumnName, bolNegative)
			End Get
			End Property
			Public Property Differenza() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_335.DifferenzaColumn), Me.dt760_335.DifferenzaColumn.ColumnName)
			End Get
			Set(Value As Long)
				Me.SetField(Me(Me.dt760_335.DifferenzaColumn), Value, Me.dt760_335.DifferenzaColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
			Get
			  Return Me.GetFieldlong(Me(Me.dt760_335.DifferenzaColumn), Me.dt760_335.DifferenzaColumn.ColumnName, bolNegative)
			End Get
			End Property
			Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_335.Sys_NumArcColumn), Me.dt760_335.Sys_NumArcColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt760_335.Sys_NumArcColumn), Value, Me.dt760_335.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As Integer
			Get
		 ' The unqualified dt760_335 is the same cached field that the other accessors reach
		 ' through Me.
		 Return GetFieldInt(Me(dt760_335.Sys_IdentityColumn), dt760_335.Sys_IdentityColumn.ColumnName)
			End Get
			Set(Value As Integer)
				Me.SetField(Me(Me.dt760_335.Sys_IdentityColumn), Value, Me.dt760_335.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
		 Return GetFieldInt(Me(dt760_335.Sys_NumDicColumn), dt760_335.Sys_NumDicColumn.ColumnName)
			End Get
			Set(Value As Integer)
				' This must be set before the row is added, because the column rejects DBNull.
				Me.SetField(Me(Me.dt760_335.Sys_NumDicColumn), Value, Me.dt760_335.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
End Class
