' Defines a typed ADO.NET dataset whose single table, named "760_222", has sixteen columns, plus
' the matching table and row classes nested inside it. A new dataset builds the table and its
' columns in code. A deserialized dataset rebuilds them from the XML schema in the serialization
' stream and then merges the data. In both paths, each class keeps cached references to its table
' or columns, and these must be rebound by InitVars whenever the underlying objects are replaced.
' Rows expose every column as a typed property that reads and writes through the GetField/SetField
' helpers of DataRowBase, passing the column name.
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),   _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_222
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Tabelle del dataset"
	''' <summary>
	''' Typed reference to the "760_222" table. It is set by InitClass or InitVars, and stays
	''' Nothing if a deserialized schema contained no table of that name.
	''' </summary>
	Private dt760_222 As _760_222DataTable
#End Region

#Region "Constructor / InitClass"
	''' <summary>
	''' Builds a new, empty dataset with the table and all its columns and constraints already in
	''' place.
	''' </summary>
	Public Sub New()
		InitClass
	End Sub

	''' <summary>
	''' Deserialization constructor: the structure comes from the "XmlSchema" entry, and the row
	''' data is read afterwards by GetSerializationData.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		' Without a schema string, the dataset falls back to the same structure a new instance
		' gets.
		If Not (strSchema Is Nothing) Then
			Dim ds As New System.Data.DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' The typed table is added under the schema's name before the merge. Merge matches
			' tables by name, so the schema's columns land in this typed table instead of a plain
			' DataTable being created for it.
			If Not (ds.Tables("760_222") Is Nothing) Then Me.Tables.Add(New _760_222DataTable(ds.Tables("760_222")))
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add copies the columns, constraints and any other tables from
			' the schema into this dataset. The False argument means existing changes are not
			' preserved.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' The columns exist only after the merge, so the cached table and column fields can be
			' bound only at this point.
			InitVars
		Else
			InitClass
		End If
		' Row data is loaded last, into the structure rebuilt above.
		Me.GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars()
	    ' CType on a missing table yields Nothing. The table-level InitVars call is then skipped,
	    ' and the typed property returns Nothing.
	    dt760_222 = CType(Me.Tables("760_222"), _760_222DataTable)
		If Not dt760_222 Is Nothing Then dt760_222.InitVars()
	End Sub

	Private Sub InitClass()
		Me.DataSetName = "ds760_222"
		' With constraints enforced, adding a row that duplicates the three-column key throws
		' immediately, instead of only when EnforceConstraints is switched back on.
		Me.EnforceConstraints = True
		dt760_222 = New _760_222DataTable()
	Me.Tables.Add(dt760_222)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables and Relations collections out of property-based
	''' serialization, because the structure is rebuilt by InitClass or from the XML schema.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

#End Region
''' <summary>
''' Compares the exact runtime type with Is, so a table of a subclass of objtype does not match.
''' Returns the first match, or Nothing when no table has that type.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
	Dim t As System.Data.DataTable
	For Each t In Me.Tables
		If t.GetType Is objtype Then Return t
	Next
	Return Nothing
End Function

#Region "Tabella 0"

	Public ReadOnly Property _760_222() As _760_222DataTable
		Get
			Return dt760_222
		End Get
	End Property

#End Region

	''' <summary>
	''' The base Clone copies only the structure. InitVars then points the typed table field at the
	''' table the copy holds, so the copy's property does not return this dataset's table.
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds760_222 = CType(MyBase.Clone, ds760_222)
		cln.InitVars
  			Return cln
	End Function


<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_222DataTable
	Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
	Implements System.Collections.IEnumerable

#Region "Dichiarazioni variabili private"
	''' <summary>
	''' The column fields below are filled by InitClass when the table builds its own columns, or by
	''' InitVars when the columns come from a schema or a clone.
	''' </summary>
	Private dcFLAG As System.Data.DataColumn

	Private dcDatVar As System.Data.DataColumn

	Private dcOraVar As System.Data.DataColumn

	Private dcFlagEdit As System.Data.DataColumn

	Private dcChiavePadre As System.Data.DataColumn

	Private dcChiaveCustom As System.Data.DataColumn

	Private dcCalc_NR As System.Data.DataColumn

	Private dcTotSezI_Est As System.Data.DataColumn

	Private dcTotSezI_Cap As System.Data.DataColumn

	Private dcTotSezI_Cre As System.Data.DataColumn

	Private dcNumSezI As System.Data.DataColumn

	Private dcNumSezII As System.Data.DataColumn

	Private dcArt8 As System.Data.DataColumn

	Private dcSys_NumArc As System.Data.DataColumn

	Private dcSys_Identity As System.Data.DataColumn

	Private dcSys_NumDic As System.Data.DataColumn

#End Region

#Region "Costruttori e metodi di inizializzazione / tabella"
	''' <summary>
	''' Builds the columns first, then sets the base-class fields that both constructors set to the
	''' same values.
	''' </summary>
	Friend Sub New()
		MyBase.new("760_222")
		InitClass
		nomeDatabase = "BNSTUDIO-2023"
		YearForDbUnico = "2023"
		Schema = ""
		OrdineAggiornamento = 0
		ProgramNs = "lannodor"
	End Sub

	''' <summary>
	''' Takes only the name from the given table and creates no columns. Columns are expected to
	''' arrive later, through Merge, and the fields are bound by InitVars.
	''' </summary>
	Friend Sub New(ByVal table As System.Data.DataTable)
		MyBase.new(table.TableName)
		nomeDatabase = "BNSTUDIO-2023"
		YearForDbUnico = "2023"
		Schema = ""
		OrdineAggiornamento = 0
		ProgramNs = "lannodor"
	End Sub

	''' <summary>
	''' Looks each column up by name. A name missing from the table leaves its field Nothing, and
	''' the matching row property then fails when it is used.
	''' </summary>
	Friend Sub InitVars()
		dcFLAG = MyBase.Columns("FLAG")
		dcDatVar = MyBase.Columns("DatVar")
		dcOraVar = MyBase.Columns("OraVar")
		dcFlagEdit = MyBase.Columns("FlagEdit")
		dcChiavePadre = MyBase.Columns("ChiavePadre")
		dcChiaveCustom = MyBase.Columns("ChiaveCustom")
		dcCalc_NR = MyBase.Columns("Calc_NR")
		dcTotSezI_Est = MyBase.Columns("TotSezI_Est")
		dcTotSezI_Cap = MyBase.Columns("TotSezI_Cap")
		dcTotSezI_Cre = MyBase.Columns("TotSezI_Cre")
		dcNumSezI = MyBase.Columns("NumSezI")
		dcNumSezII = MyBase.Columns("NumSezII")
		dcArt8 = MyBase.Columns("Art8")
		dcSys_NumArc = MyBase.Columns("Sys_NumArc")
		dcSys_Identity = MyBase.Columns("Sys_Identity")
		dcSys_NumDic = MyBase.Columns("Sys_NumDic")
	End Sub

    ''' <summary>
    ''' Column order, types and lengths defined here are the structure every new table gets. The
    ''' column names must match those InitVars looks up.
    ''' </summary>
    Private Sub InitClass()
		dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
		' MaxLength is enforced on assignment. For example, a two-character value for FLAG, or a
		' seven-character value for DatVar, throws instead of being truncated.
		dcFLAG.MaxLength = 1
		MyBase.Columns.Add(dcFLAG)
		dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcDatVar.MaxLength = 6
		MyBase.Columns.Add(dcDatVar)
		dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcOraVar.MaxLength = 4
		MyBase.Columns.Add(dcOraVar)
		dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcFlagEdit.MaxLength = 1
		MyBase.Columns.Add(dcFlagEdit)
		dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiavePadre.MaxLength = 4
		' Only tags the column in ExtendedProperties. The key is actually enforced by the unique
		' constraint added at the end of InitClass.
		dcChiavePadre.ExtendedProperties.Add("PK", true)
		MyBase.Columns.Add(dcChiavePadre)
		dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiaveCustom.MaxLength = 3
		dcChiaveCustom.ExtendedProperties.Add("PK", true)
		MyBase.Columns.Add(dcChiaveCustom)
		dcCalc_NR = New System.Data.DataColumn("Calc_NR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcCalc_NR)
		dcTotSezI_Est = New System.Data.DataColumn("TotSezI_Est", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcTotSezI_Est)
		dcTotSezI_Cap = New System.Data.DataColumn("TotSezI_Cap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcTotSezI_Cap)
		dcTotSezI_Cre = New System.Data.DataColumn("TotSezI_Cre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcTotSezI_Cre)
		dcNumSezI = New System.Data.DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcNumSezI)
		dcNumSezII = New System.Data.DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
		MyBase.Columns.Add(dcNumSezII)
		dcArt8 = New System.Data.DataColumn("Art8", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcArt8.MaxLength = 1
		MyBase.Columns.Add(dcArt8)
		dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcSys_NumArc.MaxLength = 3
		MyBase.Columns.Add(dcSys_NumArc)
		dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		' The column cannot hold DBNull, but auto-increment supplies a value for every new row, so
		' callers need not set it.
		dcSys_Identity.AllowDBNull = false
		' Each table instance numbers bridator own rows: the first row added gets 1, the next 2,
		' and so on.
		dcSys_Identity.AutoIncrement = true
		dcSys_Identity.AutoIncrementSeed = 1
		dcSys_Identity.AutoIncrementStep = 1
		MyBase.Columns.Add(dcSys_Identity)
		dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		' This column has no default and no auto-increment, so a row must get a Sys_NumDic value
		' before it is added, or the add throws.
		dcSys_NumDic.AllowDBNull = false
		MyBase.Columns.Add(dcSys_NumDic)
		' The True argument makes this constraint the table's primary key, which Rows.Find in
		' FindByKey depends on. For example, a second row with ChiavePadre "A001", ChiaveCustom
		' "X01" and Sys_NumArc "001" is rejected on add.
		Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_222", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc }, true))
	End Sub

#End Region

#Region "Proprieta' dei Campi (file xml)"
	Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
		Get
			Return dcFLAG
		End Get
	End Property

	Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
		Get
			Return dcDatVar
		End Get
	End Property

	Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
		Get
			Return dcOraVar
		End Get
	End Property

	Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
		Get
			Return dcFlagEdit
		End Get
	End Property

	Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
		Get
			Return dcChiavePadre
		End Get
	End Property

	Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
		Get
			Return dcChiaveCustom
		End Get
	End Property

	Public ReadOnly Property Calc_NRColumn() As System.Data.DataColumn
		Get
			Return dcCalc_NR
		End Get
	End Property

	Public ReadOnly Property TotSezI_EstColumn() As System.Data.DataColumn
		Get
			Return dcTotSezI_Est
		End Get
	End Property

	Public ReadOnly Property TotSezI_CapColumn() As System.Data.DataColumn
		Get
			Return dcTotSezI_Cap
		End Get
	End Property

	Public ReadOnly Property TotSezI_CreColumn() As System.Data.DataColumn
		Get
			Return dcTotSezI_Cre
		End Get
	End Property

	Public ReadOnly Property NumSezIColumn() As System.Data.DataColumn
		Get
			Return dcNumSezI
		End Get
	End Property

	Public ReadOnly Property NumSezIIColumn() As System.Data.DataColumn
		Get
			Return dcNumSezII
		End Get
	End Property

	Public ReadOnly Property Art8Column() As System.Data.DataColumn
		Get
			Return dcArt8
		End Get
	End Property

	Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
		Get
			Return dcSys_NumArc
		End Get
	End Property

	Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
		Get
			Return dcSys_Identity
		End Get
	End Property

	Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
		Get
			Return dcSys_NumDic
		End Get
	End Property

#End Region

	''' <summary>
	''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
	''' </summary>
	Public ReadOnly Property Count() As Integer
		Get
			Return Me.Rows.Count
		End Get
	End Property

	''' <summary>
	''' The cast always succeeds because NewRowFromBuilder creates only _760_222Row instances. An
	''' index outside 0 to Count - 1 throws from the Rows collection.
	''' </summary>
	Public Default ReadOnly Property Item(ByVal index As Integer) As _760_222Row
		Get
			Return CType(Me.Rows(index), _760_222Row)
		End Get
	End Property

	Public Overrides Function Clone() As System.Data.DataTable
		' Rebinds the column fields of the copy to bridator own columns.
		Dim cln As _760_222DataTable = CType(MyBase.Clone, _760_222DataTable)
		cln.InitVars
 			Return cln
	End Function

	''' <summary>
	''' The row is created detached. It takes part in the key constraint only after it is passed to
	''' Add_760_222Row.
	''' </summary>
	Public Function New_760_222Row() As _760_222Row
		Return CType(Me.NewRow, _760_222Row)
	End Function

	''' <summary>
	''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted, so
	''' the removal does not show up as a change to propagate.
	''' </summary>
	Public Sub Remove_760_222Row(ByVal row As _760_222Row)
		Me.Rows.Remove(row)
	End Sub

	Public Sub Add_760_222Row(ByVal row As _760_222Row)
		Me.Rows.Add(row)
	End Sub

	''' <summary>
	''' Yields the rows as DataRow objects, each of which can be cast to _760_222Row.
	''' </summary>
	Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
		Return Me.Rows.GetEnumerator
	End Function

	''' <summary>
	''' Every row the table creates, whether through NewRow, Merge, Clone or loading, comes from
	''' here, which is what makes the typed casts elsewhere valid.
	''' </summary>
	Protected Overrides Function NewRowFromBuilder(builder As System.Data.DataRowBuilder) As System.Data.DataRow
		Return New _760_222Row(builder)
	End Function

	Protected Overrides Function GetRowType() As System.Type
		Return GetType(_760_222Row)
	End Function

	''' <summary>
	''' Values must be given in the order of the key constraint's columns. Returns Nothing when no
	''' row has that key.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As String) As _760_222Row
		Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),  _760_222Row)
	End Function

End Class


<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_222Row
	Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Dichiarazioni variabili private"
	Private dt760_222 As _760_222DataTable
#End Region

	''' <summary>
	''' Caches the owning table as its typed class, so the property accessors can reach the column
	''' objects without casting each time.
	''' </summary>
	Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
		MyBase.new(rb)
		dt760_222 = CType(Me.Table, _760_222DataTable)
	End Sub

#Region "Proprieta' dei Campi (file xml)"
	''' <summary>
	''' Every accessor in this region passes both the column value and the column name to the base
	''' helper. The setters write directly into the row's current version.
	''' </summary>
	Public Property FLAG() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.FLAGColumn), dt760_222.FLAGColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.FLAGColumn), Value, dt760_222.FLAGColumn.ColumnName)
		End Set
	End Property

	Public Property DatVar() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.DatVarColumn), dt760_222.DatVarColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.DatVarColumn), Value, dt760_222.DatVarColumn.ColumnName)
		End Set
	End Property

	Public Property OraVar() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.OraVarColumn), dt760_222.OraVarColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.OraVarColumn), Value, dt760_222.OraVarColumn.ColumnName)
		End Set
	End Property

	Public Property FlagEdit() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.FlagEditColumn), dt760_222.FlagEditColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.FlagEditColumn), Value, dt760_222.FlagEditColumn.ColumnName)
		End Set
	End Property

       Public Property ChiavePadre() As System.String
		Get
               Return MyBase.GetFieldString(Me(dt760_222.ChiavePadreColumn), dt760_222.ChiavePadreColumn.ColumnName)
		End Get
		Set
               MyBase.SetField(Me(dt760_222.ChiavePadreColumn), Value, dt760_222.ChiavePadreColumn.ColumnName)
		End Set
	End Property

       Public Property ChiaveCustom() As System.String
		Get
               Return MyBase.GetFieldString(Me(dt760_222.ChiaveCustomColumn), dt760_222.ChiaveCustomColumn.ColumnName)
		End Get
		Set
               MyBase.SetField(Me(dt760_222.ChiaveCustomColumn), Value, dt760_222.ChiaveCustomColumn.ColumnName)
		End Set
	End Property

	Public Property Calc_NR() As System.Int16
		Get
			Return MyBase.GetFieldShort(Me(dt760_222.Calc_NRColumn), dt760_222.Calc_NRColumn.ColumnName)
		End Get
		Set
               ' Value is an Int16, so bridator text never contains "|" and never matches "0|1" as a
               ' longer substring. Only 0 and 1 pass.
               If ("0|1".Contains(Value.ToString)) = False Then
                   ' A rejected value raises no exception and leaves the column unchanged. For
                   ' example, setting 2 only shows this message, and the row keeps its previous
                   ' Calc_NR.
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NR della tabella 760_222", Value.ToString))
               Else
                   MyBase.SetField(Me(dt760_222.Calc_NRColumn), Value, dt760_222.Calc_NRColumn.ColumnName)
               End If
		End Set
	End Property

	Public Overloads Property TotSezI_Est() As System.Int64
		Get
			' The parameterless getter always passes False as the last argument of GetFieldlong.
			' The overload below lets the caller choose that flag.
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_EstColumn), dt760_222.TotSezI_EstColumn.ColumnName,false)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.TotSezI_EstColumn), Value, dt760_222.TotSezI_EstColumn.ColumnName)
		End Set
	End Property
	''' <summary>
	''' Read-only variant for the same column that forwards bolNegative to GetFieldlong unchanged.
	''' The TotSezI_Cap and TotSezI_Cre pairs follow the same pattern.
	''' </summary>
	Public Overloads ReadOnly Property TotSezI_Est(bolNegative As Boolean) As System.Int64
		Get
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_EstColumn), dt760_222.TotSezI_EstColumn.ColumnName,bolNegative)
		End Get
	End Property

	Public Overloads Property TotSezI_Cap() As System.Int64
		Get
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_CapColumn), dt760_222.TotSezI_CapColumn.ColumnName,false)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.TotSezI_CapColumn), Value, dt760_222.TotSezI_CapColumn.ColumnName)
		End Set
	End Property
	Public Overloads ReadOnly Property TotSezI_Cap(bolNegative As Boolean) As System.Int64
		Get
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_CapColumn), dt760_222.TotSezI_CapColumn.ColumnName,bolNegative)
		End Get
	End Property

	Public Overloads Property TotSezI_Cre() As System.Int64
		Get
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_CreColumn), dt760_222.TotSezI_CreColumn.ColumnName,false)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.TotSezI_CreColumn), Value, dt760_222.TotSezI_CreColumn.ColumnName)
		End Set
	End Property
	Public Overloads ReadOnly Property TotSezI_Cre(bolNegative As Boolean) As System.Int64
		Get
			Return MyBase.GetFieldlong(Me(dt760_222.TotSezI_CreColumn), dt760_222.TotSezI_CreColumn.ColumnName,bolNegative)
		End Get
	End Property

	Public Property NumSezI() As System.Int16
		Get
			Return MyBase.GetFieldShort(Me(dt760_222.NumSezIColumn), dt760_222.NumSezIColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.NumSezIColumn), Value, dt760_222.NumSezIColumn.ColumnName)
		End Set
	End Property

	Public Property NumSezII() As System.Int16
		Get
			Return MyBase.GetFieldShort(Me(dt760_222.NumSezIIColumn), dt760_222.NumSezIIColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.NumSezIIColumn), Value, dt760_222.NumSezIIColumn.ColumnName)
		End Set
	End Property

	Public Property Art8() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.Art8Column), dt760_222.Art8Column.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.Art8Column), Value, dt760_222.Art8Column.ColumnName)
		End Set
	End Property

	Public Property Sys_NumArc() As System.String
		Get
			Return MyBase.GetFieldString(Me(dt760_222.Sys_NumArcColumn), dt760_222.Sys_NumArcColumn.ColumnName)
		End Get
		Set
			MyBase.SetField(Me(dt760_222.Sys_NumArcColumn), Value, dt760_222.Sys_NumArcColumn.ColumnName)
		End Set
	End Property

	Public Property Sys_Identity() As System.Int32
		Get
			Return MyBase.GetFieldInt(Me(dt760_222.Sys_IdentityColumn), dt760_222.Sys_IdentityColumn.ColumnName)
		End Get
		Set
			' An explicit value overrides the auto-increment number. Because the column is not
			' part of the key, two rows may end up with the same value.
			MyBase.SetField(Me(dt760_222.Sys_IdentityColumn), Value, dt760_222.Sys_IdentityColumn.ColumnName)
		End Set
	End Property

	Public Property Sys_NumDic() As System.Int32
		Get
			Return MyBase.GetFieldInt(Me(dt760_222.Sys_NumDicColumn), dt760_222.Sys_NumDicColumn.ColumnName)
		End Get
		Set
			' The table rejects a row whose Sys_NumDic is still null, so this setter must be
			' called before the row is added.
			MyBase.SetField(Me(dt760_222.Sys_NumDicColumn), Value, dt760_222.Sys_NumDicColumn.ColumnName)
		End Set
	End Property

#End Region

End Class

End Class
