' Defines a typed DataSet with one table, "760_232", of thirteen columns, and a typed row class
' whose properties read and write each cell through the DataRowBase helpers. The parameterless
' constructor builds the table and its columns through InitClass. The serialization constructor
' and both Clone overrides rebuild from a schema instead, then call InitVars to re-read the cached
' table and column fields by name. Those fields must be bound before any row property is used,
' because every row property reaches its column through the table's column properties.
Imports System.IO 
Imports System.Xml
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_232 
   Inherits DataSetBase

#Region "Costruttori"
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the DataSet during deserialization: first the schema from the "XmlSchema" entry, then
  ''' the row data through GetSerializationData.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
    ' XmlSchema sarà nothing se la DataTable a cui è stata fissata la XmlSchemaProperty non esistesse
    If Not xmlSchema Is Nothing Then
      ' A schema-only DataSet is loaded from the XML text so its tables and columns can be merged
      ' into this instance.
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))
     
      If Not (ds.Tables("760_232") Is Nothing) Then
        ' The typed table must be added before Merge. Merge then fills this table by bridator name
        ' "760_232" instead of adding a plain DataTable through MissingSchemaAction.Add. This
        ' constructor adds no columns, so the columns come from the Merge.
        Tables.Add(New _760_232DataTable(ds.Tables("760_232")))
      End If

      ' The name and constraint setting are copied before Merge, so the merged schema lands in a
      ' DataSet that is already configured like the source.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add creates any tables and columns that are not yet present, which is
      ' how the typed table gets its columns here.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' After the merge, InitVars points the table field and its column fields at the merged
      ' objects, so the typed properties do not stay Nothing.
      InitVars()
    Else
      ' With no schema entry, the default table and columns are built as in the parameterless
      ' constructor.
      InitClass()
    End If

    ' DataSet.GetSerializationData loads the row data into the tables that now exist, so the
    ' schema has to be in place before this call.
    GetSerializationData(info, context)

  End Sub
#End Region

#Region "Variabili d'ambiente (Schema, Ordine, NomeDb)"
#End Region

#Region "Variabili"
	''' <summary>
	''' Cached reference to the only table, read by the _760_232 property; InitClass or InitVars
	''' must set it.
	''' </summary>
	Private dt760_232 As _760_232DataTable 
#End Region

#Region "Init"
  ''' <summary>
  ''' Re-binds the table field by name and, when the table exists, its column fields too; it is
  ''' called after any step that can replace the table objects.
  ''' </summary>
  Friend Sub InitVars()
		dt760_232 = CType(Tables("760_232"), _760_232DataTable)
      If Not dt760_232 Is Nothing Then dt760_232.InitVars()
   End Sub

  Private Sub InitClass()
    DataSetName = "ds760_232"
    Me.EnforceConstraints = True
		dt760_232 = New _760_232DataTable()
    Tables.Add(dt760_232)
  End Sub

  ''' <summary>
  ''' Returning False tells designer serialization not to persist the Tables collection on its own,
  ''' because the schema travels through the "XmlSchema" entry.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Walks Tables and returns the first table whose runtime type equals objtype exactly, so a
  ''' subclass does not match; it returns Nothing when no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Tables
      If Equals(dt.GetType, objtype) Then Return dt
    Next
    Return Nothing
  End Function

#End Region

#Region "Proprietà"
	Public ReadOnly Property _760_232() As _760_232DataTable
		Get
			Return dt760_232
		End Get
	End Property
#End Region 

  ''' <summary>
  ''' Base Clone copies the schema into a new instance of this type; InitVars then binds the field
  ''' to the clone's own table, so it does not point at a table left from creating the instance.
  ''' </summary>
  Public Overloads Overrides Function Clone() As DataSet
    Dim cln As ds760_232 = CType(MyBase.Clone, ds760_232)
    cln.InitVars()
    Return cln
  End Function


#Region "tabella 760_232"
	''' <summary>
	''' Typed table whose columns are created in InitClass, or taken from a merged schema and then
	''' bound by InitVars.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_232DataTable 
		Inherits DataTableBase
		Implements IEnumerable

#Region "Variabili"
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCodFis As DataColumn
		Private dcPerdPiena As DataColumn
		Private dcPerdLim As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
#End Region 

#Region "Costruttori"
		''' <summary>
		''' Builds all columns and the key constraint, then assigns the settings the base table
		''' exposes.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_232")
      InitClass()
			 NomeDatabase = "BNSTUDIO-2023"
			 YearForDbUnico = "2023"
			 Schema =   ""
			 OrdineAggiornamento =   0
			 ProgramNs = "lannodor"
		End Sub

    ''' <summary>
    ''' The serialization constructor uses this one; it takes only the source table's name and adds
    ''' no columns, so the caller must supply the columns and then call InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
			 NomeDatabase = "BNSTUDIO-2023"
			 YearForDbUnico = "2023"
			 Schema =   ""
			 OrdineAggiornamento =   0
			 ProgramNs = "lannodor"
    End Sub

#Region "Init"
    ''' <summary>
    ''' Looks each column up by name; a missing name leaves that field Nothing, and the matching row
    ''' property then fails when used.
    ''' </summary>
    Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCodFis = MyBase.Columns("CodFis")
			dcPerdPiena = MyBase.Columns("PerdPiena")
			dcPerdLim = MyBase.Columns("PerdLim")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

		Private Sub InitClass()
			' MaxLength is enforced on assignment: a longer string throws, for example a
			' 2-character value in FLAG, whose limit is 1.
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
			' The "PK" extended property only tags the column; the key that Find uses is the
			' constraint added at the end of this method.
			dcChiavePadreDic.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(dcChiaveCustom)
			dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 11
			MyBase.Columns.Add(dcCodFis)
			' Int64 columns with no MaxLength; the row class reads them through GetFieldlong.
			dcPerdPiena = New DataColumn("PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcPerdPiena)
			dcPerdLim = New DataColumn("PerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcPerdLim)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = false
			' Each new row gets the next value: 1 for the first, then 2, 3 and so on with step 1,
			' unless a value is assigned explicitly.
			dcSys_Identity.AutoIncrement = true
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(dcSys_NumDic)
			' The final True makes these five columns the table's primary key. Two rows may share
			' the first four values when Sys_Identity differs, for example ("a","b","c","d",1) and
			' ("a","b","c","d",2); a repeat of all five throws.
			MyBase.Constraints.Add(new UniqueConstraint("Uqc760_232", New DataColumn() { dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity }, True))
    End Sub
#End Region 

#End Region

#Region "Proprieta'"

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
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property
		Public ReadOnly Property PerdPienaColumn() As DataColumn
			Get
				Return dcPerdPiena
			End Get
		End Property
		Public ReadOnly Property PerdLimColumn() As DataColumn
			Get
				Return dcPerdLim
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
    ''' Same as Rows.Count; it is kept so callers can treat the table as an indexed list of typed
    ''' rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Zero-based; an index outside 0 to Count-1 throws from the DataRowCollection indexer.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_232Row
      Get
				Return CType(Rows(index), _760_232Row)
      End Get
    End Property

		''' <summary>
		''' DataTable.Clone copies the columns into a new typed instance, and InitVars rebinds the
		''' column fields to those copies.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_232DataTable = CType(MyBase.Clone(), _760_232DataTable)
			cln.InitVars()
			Return cln
		End Function

#End Region 

#Region "Metodi"
    ''' <summary>
    ''' Returns a detached typed row; it is not in the table until Add_760_232Row is called.
    ''' </summary>
    Public Function New_760_232Row() As _760_232Row
			Return CType(NewRow(), _760_232Row)
    End Function

		''' <summary>
		''' Rows.Remove acts like Delete followed by AcceptChanges, so the removed row does not show
		''' up later as a deleted change.
		''' </summary>
		Public Sub Remove_760_232Row(ByVal row As _760_232Row)
			Rows.Remove(row)
    End Sub


		''' <summary>
		''' Adding checks the unique constraint and the MaxLength limits, and throws on a duplicate
		''' key.
		''' </summary>
		Public Sub Add_760_232Row(ByVal row As _760_232Row)
			Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' Makes NewRow and every row load create _760_232Row instances, which the typed casts in this
    ''' class rely on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_232Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_232Row)
    End Function

		''' <summary>
		''' Rows.Find matches the primary key set in InitClass, with values in that column order,
		''' and returns Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_232Row
			Return CType(Rows.Find(New Object () { ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_232Row)
		End Function
#End Region
	End Class
#End Region

#Region "Row tabella 760_232"
  <DebuggerStepThrough()> Public Class _760_232Row
    Inherits DataRowBase

    Private dt760_232 As _760_232DataTable

    ''' <summary>
    ''' Caches the owning typed table so each property can reach its column objects without a cast.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
			dt760_232 = CType(Me.Table, _760_232DataTable)
    End Sub
		Public Property FLAG() As String
      Get
				' The getter passes both the cell value and the column name to the base helper,
				' and the setter does the same.
				Return GetFieldString(Me(dt760_232.FLAGColumn), dt760_232.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.FLAGColumn), Value, dt760_232.FLAGColumn.ColumnName)
      End Set
    End Property
		Public Property DatVar() As String
      Get
				Return GetFieldString(Me(dt760_232.DatVarColumn), dt760_232.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.DatVarColumn), Value, dt760_232.DatVarColumn.ColumnName)
      End Set
    End Property
		Public Property OraVar() As String
      Get
				Return GetFieldString(Me(dt760_232.OraVarColumn), dt760_232.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.OraVarColumn), Value, dt760_232.OraVarColumn.ColumnName)
      End Set
    End Property
		Public Property FlagEdit() As String
      Get
				Return GetFieldString(Me(dt760_232.FlagEditColumn), dt760_232.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.FlagEditColumn), Value, dt760_232.FlagEditColumn.ColumnName)
      End Set
    End Property
		Public Property ChiavePadreDic() As String
      Get
				Return GetFieldString(Me(dt760_232.ChiavePadreDicColumn), dt760_232.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.ChiavePadreDicColumn), Value, dt760_232.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
		Public Property ChiavePadreCustom() As String
      Get
				Return GetFieldString(Me(dt760_232.ChiavePadreCustomColumn), dt760_232.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.ChiavePadreCustomColumn), Value, dt760_232.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
		Public Property ChiaveCustom() As String
      Get
				Return GetFieldString(Me(dt760_232.ChiaveCustomColumn), dt760_232.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.ChiaveCustomColumn), Value, dt760_232.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
		Public Property CodFis() As String
      Get
				Return GetFieldString(Me(dt760_232.CodFisColumn), dt760_232.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.CodFisColumn), Value, dt760_232.CodFisColumn.ColumnName)
      End Set
    End Property
		Public Property PerdPiena() As Int64
      Get
				Return GetFieldlong(Me(dt760_232.PerdPienaColumn), dt760_232.PerdPienaColumn.ColumnName, false)
      End Get
      Set(ByVal Value As Int64)
				SetField(Me(dt760_232.PerdPienaColumn), Value, dt760_232.PerdPienaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload passes the caller's bolNegative flag to GetFieldlong, while the plain
    ''' PerdPiena property always passes False.
    ''' </summary>
    Public ReadOnly Property PerdPiena(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_232.PerdPienaColumn), dt760_232.PerdPienaColumn.ColumnName, bolNegative)
			End Get
    End Property
		Public Property PerdLim() As Int64
      Get
				Return GetFieldlong(Me(dt760_232.PerdLimColumn), dt760_232.PerdLimColumn.ColumnName, false)
      End Get
      Set(ByVal Value As Int64)
				SetField(Me(dt760_232.PerdLimColumn), Value, dt760_232.PerdLimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same pattern as PerdPiena: only this overload forwards bolNegative.
    ''' </summary>
    Public ReadOnly Property PerdLim(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_232.PerdLimColumn), dt760_232.PerdLimColumn.ColumnName, bolNegative)
			End Get
    End Property
		Public Property Sys_NumArc() As String
      Get
				Return GetFieldString(Me(dt760_232.Sys_NumArcColumn), dt760_232.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
				SetField(Me(dt760_232.Sys_NumArcColumn), Value, dt760_232.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
		Public Property Sys_Identity() As Int32
      Get
				' The column disallows DBNull and auto-increments, so a row created through NewRow
				' already holds a value here.
				Return GetFieldInt(Me(dt760_232.Sys_IdentityColumn), dt760_232.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
				SetField(Me(dt760_232.Sys_IdentityColumn), Value, dt760_232.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
		Public Property Sys_NumDic() As Int32
      Get
				Return GetFieldInt(Me(dt760_232.Sys_NumDicColumn), dt760_232.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
				' Sys_NumDic also disallows DBNull but has no default, so it must be set before
				' the row is added.
				SetField(Me(dt760_232.Sys_NumDicColumn), Value, dt760_232.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
#End Region

End Class
