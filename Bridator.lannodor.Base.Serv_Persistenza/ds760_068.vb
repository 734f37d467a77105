' Defines a typed ADO.NET DataSet with one table, 760_068, whose nested table and row classes give
' named, typed access to its 28 columns. A new instance builds the table and its columns in code
' through InitClass. A deserialized instance instead rebuilds them from the XML schema in the
' serialization info, merges that schema in, and then binds the cached column fields through
' InitVars. Each row keeps a reference to its table and reads and writes every field through that
' table's column properties and the inherited GetField/SetField helpers, so the column fields must
' be bound before any row property is used. Rows are created with New_760_068Row, filled, then
' added with Add_760_068Row, and the five-column unique constraint acts as the primary key that
' FindByKey searches.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the protected constructor below rebuild an instance from serialization data,
''' and DebuggerStepThrough makes the debugger step over this code instead of into it.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_068
	Inherits DataSetBase
#Region "Schema"
	''' <summary>
	''' Cached typed reference to the single table. It is set by InitClass or InitVars and returned
	''' by the _760_068 property, and it stays Nothing when a deserialized schema has no table named
	''' 760_068.
	''' </summary>
	Private dt760_068 As _760_068DataTable
#End Region

#Region " Costruzione (New, InitClass, InitVars)"

    ''' <summary>
    ''' A new instance has no schema to read, so InitClass creates the table and all of its columns
    ''' directly.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" entry first, and
    ''' then GetSerializationData loads the row data into the tables that schema created.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, _
                      ByVal context As StreamingContext)
        Dim source As String = CStr(info.GetValue("XmlSchema", _
                                                  GetType(String)))

        ' When the serialization info carries no schema string, the instance falls back to the
        ' same table and columns a parameterless New would build.
        If (source Is Nothing = False) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(source)))

            ' The table is added before the Merge below so that Merge, which matches tables by
            ' name, fills this typed instance rather than adding a plain DataTable. The
            ' constructor used here creates no columns of bridator own; they arrive with the Merge.
            If (ds.Tables("760_068") Is Nothing = False) Then _
                Me.Tables.Add(New _760_068DataTable(ds.Tables("760_068")))

            ' The name and the constraint setting are copied from the deserialized schema, so a
            ' source saved with EnforceConstraints False comes back with constraints off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the columns and
            ' constraints into the typed table added above, and adds any other tables in the
            ' schema as plain DataTables.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' This runs only after Merge, because InitVars looks columns up by name and would find
            ' none before the schema is merged.
            InitVars()
        Else
            InitClass()
        End If
        ' Row data is loaded after the schema is in place on both paths, so the rows land in
        ' columns that already exist.
        Me.GetSerializationData(info, context)
    End Sub

	''' <summary>
	''' Rebinds the cached table field by name and then lets the table rebind its own column fields.
	''' Both the deserialization path and Clone depend on it, because neither goes through
	''' InitClass.
	''' </summary>
	Friend Overloads Sub InitVars()
		dt760_068 = CType(Tables("760_068"), _760_068DataTable)
		If (dt760_068 Is Nothing = False) Then dt760_068.InitVars()
	End Sub

	''' <summary>
	''' Builds the schema from scratch. EnforceConstraints True makes the table's unique constraint
	''' and non-null columns apply when rows are added.
	''' </summary>
	Private Overloads Sub InitClass()
		DataSetName = "ds760_068"
		EnforceConstraints = True

		dt760_068 = New _760_068DataTable
		Tables.Add(dt760_068)
	End Sub

	''' <summary>
	''' Returning False tells serialization not to persist the Tables property directly. The schema
	''' and data travel through the XmlSchema entry and GetSerializationData instead.
	''' </summary>
	Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same as ShouldSerializeTables, for the Relations collection.
	''' </summary>
	Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

    ''' <summary>
    ''' Matches the exact runtime type rather than a base type, and returns Nothing when no table
    ''' matches. For example, GetTabellaByType(GetType(ds760_068._760_068DataTable)) returns the
    ''' typed table, while GetType(DataTable) matches nothing here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Tables
            If dt.[GetType]().Equals(objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


#End Region

#Region "Proprieta e overload"

	Public ReadOnly Property _760_068() As _760_068DataTable
		Get
			Return dt760_068
		End Get
	End Property
#End Region

#Region " Clone"

    ''' <summary>
    ''' MyBase.Clone copies only the schema. InitVars then points the copy's cached fields at the
    ''' copy's own table and columns rather than leaving them Nothing.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_068 = CType(MyBase.Clone, ds760_068)
        cln.InitVars()
        Return cln
    End Function


#End Region

#Region "DataTable 760_068"
	''' <summary>
	''' Typed table for 760_068. It creates or binds the column objects that the row class reads
	''' through, and supplies typed row creation, lookup and enumeration.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_068DataTable
        Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region "Schema"
		''' <summary>
		''' Each field caches one column. InitClass fills them when it creates the columns, and
		''' InitVars fills them by name when the columns came from elsewhere; every matching row
		''' property dereferences one of them.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalc_Cam As DataColumn
		Private dcPercMagg As DataColumn
		Private dcCodEnteLoc As DataColumn
		Private dcImpMagg As DataColumn
		Private dcImpEstere As DataColumn
		Private dcDirCamDovuto As DataColumn
		Private dcDirCamVers As DataColumn
		Private dcDirCamUniLoc As DataColumn
		Private dcNumUni As DataColumn
		Private dcPromemoria As DataColumn
		Private dcUnLocAperta As DataColumn
		Private dcO_DirCamVers As DataColumn
		Private dcI_DirCamVers As DataColumn
		Private dcPagato As DataColumn
		Private dcDirCamDovNoMagg As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		Private dcDirIncrementato As DataColumn
		Private dcFlagIncremento As DataColumn
		Private dcIncremento As DataColumn
#End Region

#Region " Costruzione (New, InitClass, InitVars)"

		''' <summary>
		''' Constructor used by the parameterless dataset path. It creates the columns immediately
		''' through InitClass.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_068")

			InitClass()
			' Both constructors assign the same values to these inherited settings, so a table
			' built either way carries them. A change to one list must be made to the other as
			' well.
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and creates no columns, so every column field
        ''' stays Nothing until InitVars runs after the columns have been merged in.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
        End Sub

#End Region

#Region " Initialize"
		''' <summary>
		''' Binds the fields by column name. A column missing from the schema leaves bridator field
		''' Nothing, and the matching row property then fails when used.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCalc_Cam = MyBase.Columns("Calc_Cam")
			dcPercMagg = MyBase.Columns("PercMagg")
			dcCodEnteLoc = MyBase.Columns("CodEnteLoc")
			dcImpMagg = MyBase.Columns("ImpMagg")
			dcImpEstere = MyBase.Columns("ImpEstere")
			dcDirCamDovuto = MyBase.Columns("DirCamDovuto")
			dcDirCamVers = MyBase.Columns("DirCamVers")
			dcDirCamUniLoc = MyBase.Columns("DirCamUniLoc")
			dcNumUni = MyBase.Columns("NumUni")
			dcPromemoria = MyBase.Columns("Promemoria")
			dcUnLocAperta = MyBase.Columns("UnLocAperta")
			dcO_DirCamVers = MyBase.Columns("O_DirCamVers")
			dcI_DirCamVers = MyBase.Columns("I_DirCamVers")
			dcPagato = MyBase.Columns("Pagato")
			dcDirCamDovNoMagg = MyBase.Columns("DirCamDovNoMagg")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
			dcDirIncrementato = MyBase.Columns("DirIncrementato")
			dcFlagIncremento = MyBase.Columns("FlagIncremento")
			dcIncremento = MyBase.Columns("Incremento")
        End Sub

		Private Sub InitClass()
			' Columns are added in this order, which fixes their ordinals. MaxLength on the string
			' columns makes a DataColumn reject longer values; for example, assigning "AB" to FLAG
			' (maximum 1) or a 7-character string to DatVar (maximum 6) throws instead of
			' truncating.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The PK extended property is set only on ChiavePadreDic, ChiavePadreCustom and
			' ChiaveCustom. The unique constraint at the end of this method spans these three plus
			' Sys_NumArc and Sys_Identity.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			' Calc_Cam is a Short column whose row setter accepts only 0 or 1.
			dcCalc_Cam = New DataColumn("Calc_Cam", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalc_Cam)
			dcPercMagg = New DataColumn("PercMagg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcPercMagg)
			dcCodEnteLoc = New DataColumn("CodEnteLoc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodEnteLoc.MaxLength = 2
			MyBase.Columns.Add(dcCodEnteLoc)
			dcImpMagg = New DataColumn("ImpMagg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpMagg)
			dcImpEstere = New DataColumn("ImpEstere", GetType(String), Nothing, System.Data.MappingType.Element)
			dcImpEstere.MaxLength = 1
			MyBase.Columns.Add(dcImpEstere)
			dcDirCamDovuto = New DataColumn("DirCamDovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDirCamDovuto)
			dcDirCamVers = New DataColumn("DirCamVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDirCamVers)
			dcDirCamUniLoc = New DataColumn("DirCamUniLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDirCamUniLoc)
			dcNumUni = New DataColumn("NumUni", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNumUni)
			dcPromemoria = New DataColumn("Promemoria", GetType(String), Nothing, System.Data.MappingType.Element)
			dcPromemoria.MaxLength = 70
			MyBase.Columns.Add(dcPromemoria)
			dcUnLocAperta = New DataColumn("UnLocAperta", GetType(String), Nothing, System.Data.MappingType.Element)
			dcUnLocAperta.MaxLength = 1
			MyBase.Columns.Add(dcUnLocAperta)
			dcO_DirCamVers = New DataColumn("O_DirCamVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcO_DirCamVers)
			dcI_DirCamVers = New DataColumn("I_DirCamVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcI_DirCamVers)
			dcPagato = New DataColumn("Pagato", GetType(String), Nothing, System.Data.MappingType.Element)
			dcPagato.MaxLength = 1
			MyBase.Columns.Add(dcPagato)
			dcDirCamDovNoMagg = New DataColumn("DirCamDovNoMagg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDirCamDovNoMagg)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
			' The auto-increment gives each row created by NewRow bridator own value, starting at 1 and
			' rising by 1, so the column is never null.
			dcSys_Identity.AllowDBNull = false
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
			' Sys_NumDic has no default value and does not allow nulls, so a row must have it set
			' before it is added, or Rows.Add throws NoNullAllowedException.
			dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(dcSys_NumDic)
			dcDirIncrementato = New DataColumn("DirIncrementato", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDirIncrementato)
			dcFlagIncremento = New DataColumn("FlagIncremento", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcFlagIncremento)
			dcIncremento = New DataColumn("Incremento", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcIncremento)
			' Passing True as isPrimaryKey makes these five columns, in this order, the table's
			' PrimaryKey, which also makes them non-null. Two rows with the same five values break
			' the constraint, so Rows.Add throws ConstraintException while constraints are
			' enforced.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_068", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, true))
		End Sub

#End Region

#Region " Proprieta e overload"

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

		Public ReadOnly Property Calc_CamColumn() As DataColumn
			Get
				Return dcCalc_Cam
			End Get
		End Property

		Public ReadOnly Property PercMaggColumn() As DataColumn
			Get
				Return dcPercMagg
			End Get
		End Property

		Public ReadOnly Property CodEnteLocColumn() As DataColumn
			Get
				Return dcCodEnteLoc
			End Get
		End Property

		Public ReadOnly Property ImpMaggColumn() As DataColumn
			Get
				Return dcImpMagg
			End Get
		End Property

		Public ReadOnly Property ImpEstereColumn() As DataColumn
			Get
				Return dcImpEstere
			End Get
		End Property

		Public ReadOnly Property DirCamDovutoColumn() As DataColumn
			Get
				Return dcDirCamDovuto
			End Get
		End Property

		Public ReadOnly Property DirCamVersColumn() As DataColumn
			Get
				Return dcDirCamVers
			End Get
		End Property

		Public ReadOnly Property DirCamUniLocColumn() As DataColumn
			Get
				Return dcDirCamUniLoc
			End Get
		End Property

		Public ReadOnly Property NumUniColumn() As DataColumn
			Get
				Return dcNumUni
			End Get
		End Property

		Public ReadOnly Property PromemoriaColumn() As DataColumn
			Get
				Return dcPromemoria
			End Get
		End Property

		Public ReadOnly Property UnLocApertaColumn() As DataColumn
			Get
				Return dcUnLocAperta
			End Get
		End Property

		Public ReadOnly Property O_DirCamVersColumn() As DataColumn
			Get
				Return dcO_DirCamVers
			End Get
		End Property

		Public ReadOnly Property I_DirCamVersColumn() As DataColumn
			Get
				Return dcI_DirCamVers
			End Get
		End Property

		Public ReadOnly Property PagatoColumn() As DataColumn
			Get
				Return dcPagato
			End Get
		End Property

		Public ReadOnly Property DirCamDovNoMaggColumn() As DataColumn
			Get
				Return dcDirCamDovNoMagg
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

		Public ReadOnly Property DirIncrementatoColumn() As DataColumn
			Get
				Return dcDirIncrementato
			End Get
		End Property

		Public ReadOnly Property FlagIncrementoColumn() As DataColumn
			Get
				Return dcFlagIncremento
			End Get
		End Property

		Public ReadOnly Property IncrementoColumn() As DataColumn
			Get
				Return dcIncremento
			End Get
		End Property

        ''' <summary>
        ''' Same as Rows.Count, including rows that are in the Deleted state.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

		''' <summary>
		''' The cast always succeeds because NewRowFromBuilder makes every row a _760_068Row. An
		''' index outside 0 to Count - 1 throws from Rows.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_068Row
			Get
                Return DirectCast(Me.Rows(index), _760_068Row)
			End Get
		End Property
#End Region

#Region " Clone"

		''' <summary>
		''' The copy has the same columns but fresh column objects, so InitVars rebinds the copy's
		''' fields to them.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_068DataTable = CType(MyBase.Clone, _760_068DataTable)
			cln.InitVars()
			Return cln
        End Function

#End Region

#Region " New Row"

        ''' <summary>
        ''' The new row already has bridator Sys_Identity value but is not yet in the table; it must be
        ''' passed to Add_760_068Row.
        ''' </summary>
        Public Function New_760_068Row() As _760_068Row
			' NewRow goes through NewRowFromBuilder below, which is why the cast to the typed row
			' holds.
			Return CType(NewRow, _760_068Row)
		End Function
#End Region

#Region " Remove Row"

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so the row leaves the table
        ''' without staying behind in the Deleted state.
        ''' </summary>
        Public Sub Remove_760_068Row(ByVal row As _760_068Row)
			Rows.Remove(row)
		End Sub
#End Region

#Region " Add Row"

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns. For example, adding a second row
        ''' whose ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity all
        ''' equal an existing row's values throws ConstraintException when EnforceConstraints is
        ''' True.
        ''' </summary>
        Public Sub Add_760_068Row(ByVal row As _760_068Row)
			Me.Rows.Add(row)
		End Sub
#End Region

#Region " GetEnumerator"

		''' <summary>
		''' Enumerates Rows directly, so a For Each over the table yields each row as Object, which
		''' can be cast to _760_068Row. Changing Rows during the loop ends the enumeration with an
		''' exception.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
#End Region

#Region " New Row From Builder"

        ''' <summary>
        ''' Called by NewRow and by every internal row creation, including Merge and data loading,
        ''' so every row in this table is a _760_068Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_068Row(builder)
		End Function
#End Region

#Region " Get Row Type"

		Protected Overrides Function GetRowType() As Type
			Return GetType(_760_068Row)
		End Function
#End Region

#Region " FindByKey"

		''' <summary>
		''' Arguments must follow the primary key order set in InitClass. Rows.Find returns Nothing
		''' when no row matches; for example, FindByKey("A", "B", "C", "D", 1) matches only the row
		''' that has all five of those values.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_068Row
            Return DirectCast(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_068Row)
		End Function
#End Region

	End Class
#End Region

#Region "DataRow"
	''' <summary>
	''' Typed row. Each property maps to one column of its table through the inherited field
	''' helpers.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_068Row
        Inherits DataRowBase
		''' <summary>
		''' Cached in the constructor so that each property reaches its column object without
		''' casting Table again.
		''' </summary>
		Private dt760_068 As _760_068DataTable

#Region " Construction"

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is the typed
            ' table here. Its column fields must already be bound, or the properties below fail.
            dt760_068 = CType(Me.Table, _760_068DataTable)
        End Sub

#End Region

#Region " _760_068"
		''' <summary>
		''' Every property follows this pattern: the current value and the column name go to an
		''' inherited GetField helper, and the setter hands the new value to SetField with the same
		''' column.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt760_068.FLAGColumn), dt760_068.FLAGColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.FLAGColumn), Value, dt760_068.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_068.DatVarColumn), dt760_068.DatVarColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.DatVarColumn), Value, dt760_068.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_068.OraVarColumn), dt760_068.OraVarColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.OraVarColumn), Value, dt760_068.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_068.FlagEditColumn), dt760_068.FlagEditColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.FlagEditColumn), Value, dt760_068.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_068.ChiavePadreDicColumn), dt760_068.ChiavePadreDicColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.ChiavePadreDicColumn), Value, dt760_068.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_068.ChiavePadreCustomColumn), dt760_068.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.ChiavePadreCustomColumn), Value, dt760_068.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_068.ChiaveCustomColumn), dt760_068.ChiaveCustomColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.ChiaveCustomColumn), Value, dt760_068.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Getter and setter both go through the Short helpers, matching the column's Short type.
		''' </summary>
		Public Property Calc_Cam() As Short
			Get
				Return GetFieldShort(Me(dt760_068.Calc_CamColumn), dt760_068.Calc_CamColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As Short)
				' Only the strings "0" and "1" occur inside "0|1", so only the values 0 and 1
				' reach SetField. For example, a value of 2 gives "2", which is not found, so a
				' message box appears and the stored value does not change; no exception is
				' raised.
				If "0|1".Contains(Value.ToString) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Cam della tabella 760_068", Value.ToString))
				Else
					SetField(Me(dt760_068.Calc_CamColumn), Value, dt760_068.Calc_CamColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property PercMagg() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.PercMaggColumn), dt760_068.PercMaggColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.PercMaggColumn), Value, dt760_068.PercMaggColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload that passes bolNegative to the same helper. The parameterless
		''' PercMagg returns the same value as PercMagg(False), and the other Decimal columns below
		''' follow the same pairing.
		''' </summary>
		Public ReadOnly Property PercMagg(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.PercMaggColumn), dt760_068.PercMaggColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CodEnteLoc() As String
			Get
				Return GetFieldString(Me(dt760_068.CodEnteLocColumn), dt760_068.CodEnteLocColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.CodEnteLocColumn), Value, dt760_068.CodEnteLocColumn.ColumnName)
			End Set
		End Property

		Public Property ImpMagg() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.ImpMaggColumn), dt760_068.ImpMaggColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.ImpMaggColumn), Value, dt760_068.ImpMaggColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImpMagg(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.ImpMaggColumn), dt760_068.ImpMaggColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpEstere() As String
			Get
				Return GetFieldString(Me(dt760_068.ImpEstereColumn), dt760_068.ImpEstereColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.ImpEstereColumn), Value, dt760_068.ImpEstereColumn.ColumnName)
			End Set
		End Property

		Public Property DirCamDovuto() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamDovutoColumn), dt760_068.DirCamDovutoColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.DirCamDovutoColumn), Value, dt760_068.DirCamDovutoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property DirCamDovuto(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamDovutoColumn), dt760_068.DirCamDovutoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property DirCamVers() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamVersColumn), dt760_068.DirCamVersColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.DirCamVersColumn), Value, dt760_068.DirCamVersColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property DirCamVers(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamVersColumn), dt760_068.DirCamVersColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property DirCamUniLoc() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamUniLocColumn), dt760_068.DirCamUniLocColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.DirCamUniLocColumn), Value, dt760_068.DirCamUniLocColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamUniLocColumn), dt760_068.DirCamUniLocColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' NumUni has no setter check, unlike Calc_Cam, so any Short value is passed to SetField.
		''' </summary>
		Public Property NumUni() As Short
			Get
				Return GetFieldShort(Me(dt760_068.NumUniColumn), dt760_068.NumUniColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As Short)
				SetField(Me(dt760_068.NumUniColumn), Value, dt760_068.NumUniColumn.ColumnName)
			End Set
		End Property

		Public Property Promemoria() As String
			Get
				Return GetFieldString(Me(dt760_068.PromemoriaColumn), dt760_068.PromemoriaColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.PromemoriaColumn), Value, dt760_068.PromemoriaColumn.ColumnName)
			End Set
		End Property

		Public Property UnLocAperta() As String
			Get
				Return GetFieldString(Me(dt760_068.UnLocApertaColumn), dt760_068.UnLocApertaColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.UnLocApertaColumn), Value, dt760_068.UnLocApertaColumn.ColumnName)
			End Set
		End Property

		Public Property O_DirCamVers() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.O_DirCamVersColumn), dt760_068.O_DirCamVersColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.O_DirCamVersColumn), Value, dt760_068.O_DirCamVersColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property O_DirCamVers(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.O_DirCamVersColumn), dt760_068.O_DirCamVersColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property I_DirCamVers() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.I_DirCamVersColumn), dt760_068.I_DirCamVersColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.I_DirCamVersColumn), Value, dt760_068.I_DirCamVersColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property I_DirCamVers(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.I_DirCamVersColumn), dt760_068.I_DirCamVersColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Pagato() As String
			Get
				Return GetFieldString(Me(dt760_068.PagatoColumn), dt760_068.PagatoColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.PagatoColumn), Value, dt760_068.PagatoColumn.ColumnName)
			End Set
		End Property

		Public Property DirCamDovNoMagg() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamDovNoMaggColumn), dt760_068.DirCamDovNoMaggColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.DirCamDovNoMaggColumn), Value, dt760_068.DirCamDovNoMaggColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property DirCamDovNoMagg(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirCamDovNoMaggColumn), dt760_068.DirCamDovNoMaggColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Sys_NumArc is the fourth primary key column, so changing it on a row already in the
		''' table is checked against the unique constraint.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_068.Sys_NumArcColumn), dt760_068.Sys_NumArcColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As String)
				SetField(Me(dt760_068.Sys_NumArcColumn), Value, dt760_068.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Sys_Identity is filled automatically by NewRow. Writing a value here replaces it, and a
		''' row already in the table must keep its five key values unique.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get
				Return GetFieldInt(Me(dt760_068.Sys_IdentityColumn), dt760_068.Sys_IdentityColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As Int32)
				SetField(Me(dt760_068.Sys_IdentityColumn), Value, dt760_068.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Non-null column with no default, so new rows need this setter called before
		''' Add_760_068Row.
		''' </summary>
		Public Property Sys_NumDic() As Int32
			Get
				Return GetFieldInt(Me(dt760_068.Sys_NumDicColumn), dt760_068.Sys_NumDicColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As Int32)
				SetField(Me(dt760_068.Sys_NumDicColumn), Value, dt760_068.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

		Public Property DirIncrementato() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirIncrementatoColumn), dt760_068.DirIncrementatoColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.DirIncrementatoColumn), Value, dt760_068.DirIncrementatoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property DirIncrementato(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.DirIncrementatoColumn), dt760_068.DirIncrementatoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' A Short column without the 0/1 check that Calc_Cam applies, so any Short value is
		''' stored.
		''' </summary>
		Public Property FlagIncremento() As Short
			Get
				Return GetFieldShort(Me(dt760_068.FlagIncrementoColumn), dt760_068.FlagIncrementoColumn.ColumnName)
			End Get
			Set( _
				ByVal Value As Short)
				SetField(Me(dt760_068.FlagIncrementoColumn), Value, dt760_068.FlagIncrementoColumn.ColumnName)
			End Set
		End Property

		Public Property Incremento() As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.IncrementoColumn), dt760_068.IncrementoColumn.ColumnName, False)
			End Get
			Set( _
				ByVal Value As Decimal)
				SetField(Me(dt760_068.IncrementoColumn), Value, dt760_068.IncrementoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Last of the Decimal pairs. As with the others, Incremento and Incremento(False) read the
		''' same value through GetFieldDec.
		''' </summary>
		Public ReadOnly Property Incremento(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_068.IncrementoColumn), dt760_068.IncrementoColumn.ColumnName, bolNegative)
			End Get
		End Property

#End Region

	End Class
#End Region

End Class
