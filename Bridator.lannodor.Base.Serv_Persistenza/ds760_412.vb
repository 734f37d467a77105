' Defines a typed in-memory data set with one table, named 760_412, plus a typed table class and a
' typed row class. The data set keeps a field pointing at its table, and the table keeps one field
' per column. Each row reads and writes its values through those column fields, so InitVars must
' bind them before any row property is used. A new instance builds its columns and a seven-column
' primary key in code. A deserialized instance instead rebuilds them from an XML schema stored in
' the serialization info, and clones rebind their fields the same way.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_412
	Inherits DataSetBase

#Region "Collections"
    ''' <summary>
    ''' Cached reference to the table held in Tables. InitVars must reassign it whenever Tables is
    ''' rebuilt. It stays Nothing after deserialization when the schema contains no 760_412 table.
    ''' </summary>
    Private dt760_412 As _760_412DataTable

#Region "Tables"
    ''' <summary>
    ''' Builds the table entirely in code. Nothing needs to be rebound afterwards because InitClass
    ''' assigns the field itself.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. The schema string decides whether the structure comes from the stream
    ''' or from code, and GetSerializationData runs last in both cases.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If XmlSchema IsNot Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))
            ' Skipped when the schema has no table of this name, so no typed table is added and
            ' the _760_412 property later returns Nothing.
            If ds.Tables("760_412") IsNot Nothing Then
                ' The table-copy constructor adds no columns. The Merge below fills it because
                ' Merge matches tables by name, and MissingSchemaAction.Add copies the schema's
                ' columns and constraints into it.
                Tables.Add(New _760_412DataTable(ds.Tables("760_412")))

            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges lets incoming values overwrite existing ones. Here
            ' that only matters for schema, since the temporary data set holds no rows.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Runs after Merge because this constructor's table gets bridator columns only from the
            ' merged schema, and InitVars binds the column fields to them.
            InitVars()

        Else
            ' A missing schema falls back to the same column and key definitions used by the
            ' public constructor.
            InitClass()
        End If

        ' Called only after Tables is in place, whichever branch ran above.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the data set field and then the table's column fields by name lookup. Any column
    ''' missing from Columns leaves its field Nothing, and the matching row property then fails when
    ''' used.
    ''' </summary>
    Friend Sub InitVars()
        dt760_412 = CType(Me.Tables("760_412"), _760_412DataTable)

        If dt760_412 IsNot Nothing Then
            dt760_412.InitVars()

        End If

    End Sub

    ''' <summary>
    ''' Builds the structure from code. Setting EnforceConstraints to True makes the primary key and
    ''' not-null rules be checked on every add or change, not deferred.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_412"

        Me.EnforceConstraints = True


        dt760_412 = New _760_412DataTable()
        Tables.Add(dt760_412)

    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations from being serialized as separate properties. The
    ''' table structure travels only through the schema read back in the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    'Tables Properties
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        ' The type must match exactly, so a subclass of objtype is not found. The first match is
        ' returned, and the cast throws if the matching type is not a DataTableBase.
        For Each dt As DataTable In Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        ' No table of the requested type is present.
        Return Nothing

    End Function

	Public ReadOnly Property _760_412() As _760_412DataTable
		Get
			Return dt760_412
		End Get
	End Property

#End Region

#End Region

    ''' <summary>
    ''' The base clone copies structure only, not rows. InitVars is needed so that _760_412 and the
    ''' column fields refer to the clone's table rather than this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_412 = CType(MyBase.Clone, ds760_412)

        cln.InitVars()
        Return cln

    End Function

#Region "TableDefinition"
#Region " _760_412 DataTable "
	''' <summary>
	''' Typed table whose column fields are reached by the row class on every property access. It
	''' can be enumerated directly over its rows.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_412DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' One field per column, set either by InitClass or by InitVars. Both must set the same
		''' seventeen fields.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveFiglioCustom As DataColumn
		Private dcChiaveFiglioMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcTR_Descr As DataColumn
		Private dcTR_ValAtt As DataColumn
		Private dcTR_ValPass As DataColumn
		Private dcTR_NumMod As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn


		''' <summary>
		''' Code path used by the data set's own InitClass. The column set is created here, and
		''' afterwards a fixed database name, year, empty schema, update order 0 and program
		''' namespace are assigned.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_412")

			InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"


            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

		''' <summary>
		''' Only the table name is copied from the given table. Columns and key are added later by
		''' the data set's Merge and bound by InitVars, so the instance is unusable until both have
		''' run.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"

            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
			dcFLAG = Me.Columns("FLAG")
			dcDatVar = Me.Columns("DatVar")
			dcOraVar = Me.Columns("OraVar")
			dcFlagEdit = Me.Columns("FlagEdit")
			dcChiavePadreDic = Me.Columns("ChiavePadreDic")
			dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
			dcChiaveFiglioCustom = Me.Columns("ChiaveFiglioCustom")
			dcChiaveFiglioMov = Me.Columns("ChiaveFiglioMov")
			dcChiaveCustom = Me.Columns("ChiaveCustom")
			dcChiaveMov = Me.Columns("ChiaveMov")
			dcTR_Descr = Me.Columns("TR_Descr")
			dcTR_ValAtt = Me.Columns("TR_ValAtt")
			dcTR_ValPass = Me.Columns("TR_ValPass")
			dcTR_NumMod = Me.Columns("TR_NumMod")
			dcSys_NumArc = Me.Columns("Sys_NumArc")
			dcSys_Identity = Me.Columns("Sys_Identity")
			dcSys_NumDic = Me.Columns("Sys_NumDic")


		End Sub

		''' <summary>
		''' Defines seventeen columns in order. String MaxLength values are enforced on assignment,
		''' so a 7-character DatVar (limit 6) throws an ArgumentException.
		''' </summary>
		Private Sub InitClass()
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
			' The PK extended property marks six columns. The primary key built below also
			' includes Sys_NumArc, giving seven key columns.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreCustom)

			dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveFiglioCustom.MaxLength = 3
			dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveFiglioCustom)

			dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveFiglioMov.MaxLength = 4
			dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveFiglioMov)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)

			dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveMov)

			dcTR_Descr = New DataColumn("TR_Descr", GetType(String), Nothing, System.Data.MappingType.Element)
			dcTR_Descr.MaxLength = 40
			Columns.Add(dcTR_Descr)

			' Numeric columns carry no MaxLength and no default, so their cells start as DBNull.
			dcTR_ValAtt = New DataColumn("TR_ValAtt", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTR_ValAtt)

			dcTR_ValPass = New DataColumn("TR_ValPass", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTR_ValPass)

			dcTR_NumMod = New DataColumn("TR_NumMod", GetType(Short), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTR_NumMod)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)

			' Filled automatically when a row is created. With seed 1 and step 1, the first new
			' row gets 1, the second 2, and so on.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			' There is no default value, so adding a row without setting Sys_NumDic fails the
			' not-null check while constraints are enforced.
			dcSys_NumDic.AllowDBNull = False
			Columns.Add(dcSys_NumDic)

			' Passing True makes this the table's primary key. That also disallows nulls in all
			' seven columns and enables Rows.Find, whose value order must match this column order.
			Constraints.Add(New UniqueConstraint("Uqc760_412", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveFiglioCustom, dcChiaveFiglioMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

		End Sub

		'Properties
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

		Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
			Get
				Return dcChiaveFiglioCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
			Get
				Return dcChiaveFiglioMov
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property TR_DescrColumn() As DataColumn
			Get
				Return dcTR_Descr
			End Get
		End Property

		Public ReadOnly Property TR_ValAttColumn() As DataColumn
			Get
				Return dcTR_ValAtt
			End Get
		End Property

		Public ReadOnly Property TR_ValPassColumn() As DataColumn
			Get
				Return dcTR_ValPass
			End Get
		End Property

		Public ReadOnly Property TR_NumModColumn() As DataColumn
			Get
				Return dcTR_NumMod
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
		''' Rows.Count includes rows marked deleted but not yet accepted, so the count can exceed
		''' the number of live rows.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property

		''' <summary>
		''' Zero-based; an index outside 0 to Count-1 throws. Deleted rows are returned too, and
		''' reading their fields throws.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_412Row
			Get
				Return CType(Rows(index), _760_412Row)

			End Get
		End Property

		''' <summary>
		''' The base clone copies structure only.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim dt As _760_412DataTable = CType(MyBase.Clone, _760_412DataTable)


			' Rebinds the column fields to the clone's own columns, so bridator column properties do
			' not point into the source table.
			dt.InitVars()


			Return dt
		End Function

		''' <summary>
		''' The new row is detached: it gets its Sys_Identity value now but is not in Rows until
		''' Add_760_412Row is called.
		''' </summary>
		Public Function New_760_412Row() As _760_412Row
			Return CType(NewRow, _760_412Row)

		End Function

		''' <summary>
		''' Removes the row outright instead of marking it deleted, so no deletion remains recorded
		''' for a later update.
		''' </summary>
		Public Sub Remove_760_412Row(row As _760_412Row)
			Rows.Remove(row)

		End Sub

		''' <summary>
		''' The primary key and not-null checks run here. A duplicate seven-column key or a null
		''' Sys_NumDic throws and leaves the row detached.
		''' </summary>
		Public Sub Add_760_412Row(row As _760_412Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the same collection as Count, including deleted rows, with items typed as
		''' DataRow.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator
		End Function

		''' <summary>
		''' Makes NewRow and any internal row creation, including Merge and load, produce
		''' _760_412Row instances so the casts elsewhere succeed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
			Return New _760_412Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_412Row)
		End Function

		''' <summary>
		''' Returns Nothing when no row matches. Throws if the table has no primary key, which on
		''' the deserialized path exists only if the merged schema carried one.
		''' </summary>
		Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveFiglioCustom As String, ChiaveFiglioMov As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_412Row
			Return CType(Rows.Find({ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_412Row)
		End Function
	End Class

	''' <summary>
	''' Typed row whose properties resolve columns through the owning table's cached fields at each
	''' call, not at construction.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_412Row
		Inherits DataRowBase

		''' <summary>
		''' Owning table, cached once. Every property below reads its column fields from here.
		''' </summary>
		Private dt760_412 As _760_412DataTable

		''' <summary>
		''' Me.Table is available as soon as the builder-based base constructor returns, even before
		''' the row is added to Rows.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_412 = CType(Me.Table, _760_412DataTable)

		End Sub

		'Properties - Public

		Public Property FLAG() As String
			Get
				' Each getter and setter passes the column's name alongside the cell value to the
				' base helpers. On a deleted row, reading the cell throws before any helper runs.
				Return GetFieldString(Me(dt760_412.FLAGColumn), dt760_412.FLAGColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.FLAGColumn), value, dt760_412.FLAGColumn.ColumnName)

			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_412.DatVarColumn), dt760_412.DatVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.DatVarColumn), value, dt760_412.DatVarColumn.ColumnName)

			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_412.OraVarColumn), dt760_412.OraVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.OraVarColumn), value, dt760_412.OraVarColumn.ColumnName)

			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_412.FlagEditColumn), dt760_412.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.FlagEditColumn), value, dt760_412.FlagEditColumn.ColumnName)

			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiavePadreDicColumn), dt760_412.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiavePadreDicColumn), value, dt760_412.ChiavePadreDicColumn.ColumnName)

			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiavePadreCustomColumn), dt760_412.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiavePadreCustomColumn), value, dt760_412.ChiavePadreCustomColumn.ColumnName)

			End Set
		End Property

		Public Property ChiaveFiglioCustom() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiaveFiglioCustomColumn), dt760_412.ChiaveFiglioCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiaveFiglioCustomColumn), value, dt760_412.ChiaveFiglioCustomColumn.ColumnName)

			End Set
		End Property

		Public Property ChiaveFiglioMov() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiaveFiglioMovColumn), dt760_412.ChiaveFiglioMovColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiaveFiglioMovColumn), value, dt760_412.ChiaveFiglioMovColumn.ColumnName)

			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiaveCustomColumn), dt760_412.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiaveCustomColumn), value, dt760_412.ChiaveCustomColumn.ColumnName)

			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return GetFieldString(Me(dt760_412.ChiaveMovColumn), dt760_412.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.ChiaveMovColumn), value, dt760_412.ChiaveMovColumn.ColumnName)

			End Set
		End Property

		Public Property TR_Descr() As String
			Get
				Return GetFieldString(Me(dt760_412.TR_DescrColumn), dt760_412.TR_DescrColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.TR_DescrColumn), value, dt760_412.TR_DescrColumn.ColumnName)

			End Set
		End Property

		Public Property TR_ValAtt() As Long
			Get
				' The parameterless form always passes False for the flag; the overload below lets
				' the caller choose.
				Return GetFieldlong(Me(dt760_412.TR_ValAttColumn), dt760_412.TR_ValAttColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_412.TR_ValAttColumn), value, dt760_412.TR_ValAttColumn.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Read-only overload that forwards bolNegative unchanged to GetFieldlong.
		''' </summary>
		Public ReadOnly Property TR_ValAtt(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_412.TR_ValAttColumn), dt760_412.TR_ValAttColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property TR_ValPass() As Long
			Get
				Return GetFieldlong(Me(dt760_412.TR_ValPassColumn), dt760_412.TR_ValPassColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_412.TR_ValPassColumn), value, dt760_412.TR_ValPassColumn.ColumnName)

			End Set
		End Property

		Public ReadOnly Property TR_ValPass(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_412.TR_ValPassColumn), dt760_412.TR_ValPassColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property TR_NumMod() As Short
			Get
				Return GetFieldShort(Me(dt760_412.TR_NumModColumn), dt760_412.TR_NumModColumn.ColumnName)
			End Get
			Set(value As Short)
				SetField(Me(dt760_412.TR_NumModColumn), value, dt760_412.TR_NumModColumn.ColumnName)

			End Set
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_412.Sys_NumArcColumn), dt760_412.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_412.Sys_NumArcColumn), value, dt760_412.Sys_NumArcColumn.ColumnName)

			End Set
		End Property

		Public Property Sys_Identity() As Integer
			Get
				' Normally the auto-incremented value. Assigning through the setter overrides it
				' and must not repeat an existing value only if other constraints require it,
				' since Sys_Identity itself is not part of the key.
				Return GetFieldInt(Me(dt760_412.Sys_IdentityColumn), dt760_412.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt760_412.Sys_IdentityColumn), value, dt760_412.Sys_IdentityColumn.ColumnName)

			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
				' Required column: it must hold a value before the row is added.
				Return GetFieldInt(Me(dt760_412.Sys_NumDicColumn), dt760_412.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt760_412.Sys_NumDicColumn), value, dt760_412.Sys_NumDicColumn.ColumnName)

			End Set
		End Property

	End Class

#End Region

#End Region

End Class
