' Holds one table, 760_175, as a typed ADO.NET data set. A typed table class defines the columns,
' and a typed row class reads and writes each field through the base-row helpers. The data set
' builds the table in code through InitClass, or, when deserialized, from the XML schema kept in
' the serialization info. Either way, the cached table and column fields must be bound before any
' typed accessor is used. Rows come from the table's row factory, so each row is a _760_175Row
' that reaches its columns through its cached table. FindByKey searches the five-column primary
' key built in the table's InitClass.
Option Explicit On
Option Infer Off

Imports Bridator.Framework.Base.Serv_DefBase



''' <summary>
''' The attribute makes the debugger step over this generated data set and bridator accessors.
''' </summary>
<Diagnostics.DebuggerStepThrough()> _
<Serializable()> _
Public Class ds760_175
       Inherits DataSetBase
	
	''' <summary>
	''' Cached typed table, set by InitClass or InitVars and returned by the _760_175 property. It
	''' stays Nothing if neither has bound a table named 760_175.
	''' </summary>
	Dim dt760_175 As _760_175DataTable
	
	Public Sub New()
           InitClass()
	End Sub
	
	<Diagnostics.DebuggerStepThrough()> _
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
           ' GetValue throws if the XmlSchema entry is absent, so only a stored Nothing reaches
           ' the Else branch that builds the schema in code.
           Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not (strSchema Is Nothing) Then
               Dim ds As New DataSet()
               ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
               ' The typed table is added before Merge so that Merge, which matches tables by
               ' name, fills it instead of adding a plain DataTable. If the schema has no 760_175
               ' table, none is added and InitVars leaves the field Nothing.
               If Not (ds.Tables("760_175") Is Nothing) Then
                   Me.Tables.Add(New _760_175DataTable(ds.Tables("760_175")))
               End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add copies the schema's columns and constraints into the empty
			' typed table, since ds carries schema only.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
               ' Must run after Merge, because the columns it looks up by name exist only once
               ' Merge has added them.
               InitVars()
		Else
               InitClass()
		End If
           ' Both branches end here, where the base DataSet reads the row data from the
           ' serialization info into the tables just set up.
           GetSerializationData(info, context)
	End Sub
	
	
	''' <summary>
	''' Rebinds the cached table by name and then its column fields. It is called after any step
	''' that replaces the table objects, namely deserialization and Clone.
	''' </summary>
	Friend Overloads Sub InitVars()
		dt760_175 = CType(Me.Tables("760_175"), _760_175DataTable)
		If Not (dt760_175 Is Nothing) Then
			dt760_175.InitVars()
		End If
	End Sub
	
	''' <summary>
	''' With EnforceConstraints True, the unique key constraint raises on a duplicate key as soon as
	''' a row is added or its key changed.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_175"
		Me.EnforceConstraints = True
		dt760_175 = New _760_175DataTable()
		Me.Tables.Add(dt760_175)
	End Sub
	
	
	''' <summary>
	''' Returning False keeps the Tables collection and the Relations collection from being written
	''' out as properties; the class rebuilds its table itself.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
       ''' <summary>
       ''' Scans the tables in order and compares each runtime type with objtype by equality. Only
       ''' the exact type matches, so a base type returns Nothing; passing
       ''' GetType(_760_175DataTable) returns the single table.
       ''' </summary>
       Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
           Dim dt As DataTable
           For Each dt In Me.Tables
               If Equals(dt.GetType, objtype) Then
                   Return dt
               End If
           Next
           Return Nothing
       End Function
	
	Public ReadOnly Property _760_175() As _760_175DataTable
		Get
			Return dt760_175
		End Get
	End Property
	
	Public Overrides Function Clone() As System.Data.DataSet
           ' The base clone yields a new instance with its own copied tables, so InitVars rebinds
           ' the cached field to the clone's table.
           Dim cln As ds760_175 = CType(MyBase.Clone, ds760_175)
		cln.InitVars()
		Return cln
	End Function
	
	
	<Diagnostics.DebuggerStepThrough()> _
	Public Class _760_175DataTable
           Inherits DataTableBase
           Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Column fields are filled by InitClass when the table is built in code, or by InitVars by
		''' name after a schema load or clone. Each column property below returns them directly.
		''' </summary>
		Dim dcFLAG As DataColumn
		Dim dcDatVar As DataColumn
		Dim dcOraVar As DataColumn
		Dim dcFlagEdit As DataColumn
		Dim dcChiavePadreDic As DataColumn
		Dim dcChiavePadreCustom As DataColumn
		Dim dcChiaveCustom As DataColumn
		Dim dcCodEst As DataColumn
		Dim dcAnno As DataColumn
		Dim dcRedEst As DataColumn
		Dim dcArt165 As DataColumn
		Dim dcImpEst As DataColumn
		Dim dcQuoPart As DataColumn
		Dim dcCredIndir As DataColumn
		Dim dcSys_NumArc As DataColumn
		Dim dcSys_Identity As DataColumn
		Dim dcSys_NumDic As DataColumn
		
		''' <summary>
		''' Builds the columns in code, then sets the base-class properties. The same five
		''' assignments are repeated in the other constructor.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_175")
			InitClass()
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
               Me.OrdineAggiornamento = 0
               Me.ProgramNs = "lannodor"
		End Sub
		
		''' <summary>
		''' This constructor does not call InitClass. Bridator columns come from the Merge in the
		''' serialization constructor, and InitVars binds them later.
		''' </summary>
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
               Me.OrdineAggiornamento = 0
               Me.ProgramNs = "lannodor"
		End Sub
		
		
		''' <summary>
		''' The lookups are by name, so a column missing from a loaded schema leaves bridator field
		''' Nothing, and bridator accessors then fail.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = Me.Columns("FLAG")
			dcDatVar = Me.Columns("DatVar")
			dcOraVar = Me.Columns("OraVar")
			dcFlagEdit = Me.Columns("FlagEdit")
			dcChiavePadreDic = Me.Columns("ChiavePadreDic")
			dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
			dcChiaveCustom = Me.Columns("ChiaveCustom")
			dcCodEst = Me.Columns("CodEst")
			dcAnno = Me.Columns("Anno")
			dcRedEst = Me.Columns("RedEst")
			dcArt165 = Me.Columns("Art165")
			dcImpEst = Me.Columns("ImpEst")
			dcQuoPart = Me.Columns("QuoPart")
			dcCredIndir = Me.Columns("CredIndir")
			dcSys_NumArc = Me.Columns("Sys_NumArc")
			dcSys_Identity = Me.Columns("Sys_Identity")
			dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub
		
		Private Sub InitClass()
			' Each string column gets a MaxLength, so storing a longer value makes the column
			' throw; FLAG takes one character, so "AB" is rejected.
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The PK extended property marks three of the key columns; the unique constraint at
			' the end also includes Sys_NumArc and Sys_Identity.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveCustom)
			dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodEst.MaxLength = 3
			Me.Columns.Add(dcCodEst)
			dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			Me.Columns.Add(dcAnno)
			' RedEst, Art165 and ImpEst are Int64, QuoPart is Decimal and CredIndir is Int16. None
			' of them turns off AllowDBNull, so each may hold DBNull.
			dcRedEst = New DataColumn("RedEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcRedEst)
			dcArt165 = New DataColumn("Art165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcArt165)
			dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcImpEst)
			dcQuoPart = New DataColumn("QuoPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcQuoPart)
			dcCredIndir = New DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcCredIndir)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)
			' Values start at 1 and step by 1 and are assigned when NewRow creates a row, so three
			' new rows get 1, 2 and 3 unless a value is set explicitly.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and rejects DBNull, so a row added without setting it
			' makes the add throw.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(dcSys_NumDic)
			' The final True makes this constraint the table's primary key. That turns off DBNull
			' for its five columns and enables the Rows.Find used by FindByKey, whose argument
			' order follows the column order here.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_175", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub
		
		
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
		
		Public ReadOnly Property CodEstColumn() As DataColumn
			Get
				Return dcCodEst
			End Get
		End Property
		
		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return dcAnno
			End Get
		End Property
		
		Public ReadOnly Property RedEstColumn() As DataColumn
			Get
				Return dcRedEst
			End Get
		End Property
		
		Public ReadOnly Property Art165Column() As DataColumn
			Get
				Return dcArt165
			End Get
		End Property
		
		Public ReadOnly Property ImpEstColumn() As DataColumn
			Get
				Return dcImpEst
			End Get
		End Property
		
		Public ReadOnly Property QuoPartColumn() As DataColumn
			Get
				Return dcQuoPart
			End Get
		End Property
		
		Public ReadOnly Property CredIndirColumn() As DataColumn
			Get
				Return dcCredIndir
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
		''' Count and Item read Rows directly. Item throws when index is outside 0 to Count - 1, and
		''' its cast relies on every row being a _760_175Row.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_175Row
			Get
				Return CType(Me.Rows(index), _760_175Row)
			End Get
		End Property
		
		
		Public Overrides Function Clone() As System.Data.DataTable
               ' The base clone copies the columns into a new instance, so InitVars rebinds each
               ' column field by name to the clone's own columns.
               Dim cln As _760_175DataTable = CType(MyBase.Clone, _760_175DataTable)
			cln.InitVars()
			Return cln
		End Function
		
		''' <summary>
		''' NewRow returns a detached row that already carries its Sys_Identity value; it joins the
		''' table only through Add_760_175Row.
		''' </summary>
		Public Function New_760_175Row() As _760_175Row
			Return CType(Me.NewRow, _760_175Row)
		End Function
		
		Public Sub Remove_760_175Row(ByVal row As _760_175Row)
			' Rows.Remove drops the row outright instead of marking it Deleted, so the removal no
			' longer shows among the table's deleted rows.
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_760_175Row(ByVal row As _760_175Row)
			' Adding checks the unique key and the null rule on Sys_NumDic, so a duplicate key or
			' an unset Sys_NumDic throws here.
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Yields the DataRow objects of Rows, which are typed rows because of
			' NewRowFromBuilder.
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			' Overriding the row factory is what makes NewRow, Item and the row casts yield
			' _760_175Row.
			Return New _760_175Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_175Row)
		End Function
		
           Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, _
                       ByVal ChiaveCustom As System.String, _
                       ByVal Sys_NumArc As System.String, _
                       ByVal Sys_Identity As System.Int32) As _760_175Row
               ' Values must follow the constraint's column order. Rows.Find returns Nothing when
               ' no row matches, and the cast passes Nothing through.
               Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_175Row)
           End Function
	End Class
	
	<Diagnostics.DebuggerStepThrough()> _
	Public Class _760_175Row
           Inherits DataRowBase
		
		''' <summary>
		''' Owning table, cached once at construction; every property below reaches its column
		''' through it.
		''' </summary>
		Dim dt760_175 As _760_175DataTable
		
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' The builder has already tied the row to its table, so Me.Table is the typed table
			' that created it.
			dt760_175 = CType(Me.Table, _760_175DataTable)
		End Sub
		
		
	
       Public Property FLAG() As System.String
           Get
               ' Each accessor passes the current column value and the column name to the base-row
               ' helpers, which do the conversion and the null handling.
               Return Me.GetFieldString(Me(dt760_175.FLAGColumn), dt760_175.FLAGColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.FLAGColumn), Value, dt760_175.FLAGColumn.ColumnName)
           End Set
       End Property

       Public Property DatVar() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.DatVarColumn), dt760_175.DatVarColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.DatVarColumn), Value, dt760_175.DatVarColumn.ColumnName)
           End Set
       End Property

       Public Property OraVar() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.OraVarColumn), dt760_175.OraVarColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.OraVarColumn), Value, dt760_175.OraVarColumn.ColumnName)
           End Set
       End Property

       Public Property FlagEdit() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.FlagEditColumn), dt760_175.FlagEditColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.FlagEditColumn), Value, dt760_175.FlagEditColumn.ColumnName)
           End Set
       End Property

       Public Property ChiavePadreDic() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.ChiavePadreDicColumn), dt760_175.ChiavePadreDicColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               ' The three Chiave columns are key columns. On an attached row, a value that makes
               ' the key equal another row's throws, and DBNull is refused.
               Me.SetField(Me(dt760_175.ChiavePadreDicColumn), Value, dt760_175.ChiavePadreDicColumn.ColumnName)
           End Set
       End Property

       Public Property ChiavePadreCustom() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.ChiavePadreCustomColumn), dt760_175.ChiavePadreCustomColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.ChiavePadreCustomColumn), Value, dt760_175.ChiavePadreCustomColumn.ColumnName)
           End Set
       End Property

       Public Property ChiaveCustom() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.ChiaveCustomColumn), dt760_175.ChiaveCustomColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.ChiaveCustomColumn), Value, dt760_175.ChiaveCustomColumn.ColumnName)
           End Set
       End Property

       Public Property CodEst() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.CodEstColumn), dt760_175.CodEstColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.CodEstColumn), Value, dt760_175.CodEstColumn.ColumnName)
           End Set
       End Property

       Public Property Anno() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.AnnoColumn), dt760_175.AnnoColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               Me.SetField(Me(dt760_175.AnnoColumn), Value, dt760_175.AnnoColumn.ColumnName)
           End Set
       End Property

       Public Property RedEst() As System.Int64

           Get

               ' This form passes False as the last argument, and the overload taking bolNegative
               ' forwards the caller's flag to the same helper. Art165, ImpEst and QuoPart follow
               ' the same pair pattern.
               Return Me.GetFieldlong(Me(dt760_175.RedEstColumn), dt760_175.RedEstColumn.ColumnName, False)


           End Get

           Set(ByVal Value As System.Int64)

               Me.SetField(Me(dt760_175.RedEstColumn), Value, dt760_175.RedEstColumn.ColumnName)

           End Set

       End Property
       Public ReadOnly Property RedEst(ByVal bolNegative As Boolean) As System.Int64

           Get

               Return Me.GetFieldlong(Me(dt760_175.RedEstColumn), dt760_175.RedEstColumn.ColumnName, bolNegative)

           End Get
       End Property
       Public Property Art165() As System.Int64

           Get

               Return Me.GetFieldlong(Me(dt760_175.Art165Column), dt760_175.Art165Column.ColumnName, False)


           End Get

           Set(ByVal Value As System.Int64)

               Me.SetField(Me(dt760_175.Art165Column), Value, dt760_175.Art165Column.ColumnName)

           End Set

       End Property
       Public ReadOnly Property Art165(ByVal bolNegative As Boolean) As System.Int64

           Get

               Return Me.GetFieldlong(Me(dt760_175.Art165Column), dt760_175.Art165Column.ColumnName, bolNegative)

           End Get
       End Property
       Public Property ImpEst() As System.Int64

           Get

               Return Me.GetFieldlong(Me(dt760_175.ImpEstColumn), dt760_175.ImpEstColumn.ColumnName, False)


           End Get

           Set(ByVal Value As System.Int64)

               Me.SetField(Me(dt760_175.ImpEstColumn), Value, dt760_175.ImpEstColumn.ColumnName)

           End Set

       End Property
       Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As System.Int64

           Get

               Return Me.GetFieldlong(Me(dt760_175.ImpEstColumn), dt760_175.ImpEstColumn.ColumnName, bolNegative)

           End Get
       End Property
       Public Property QuoPart() As System.Decimal

           Get

               ' QuoPart goes through the Decimal helper instead of the Int64 one, with the same
               ' False default.
               Return Me.GetFieldDec(Me(dt760_175.QuoPartColumn), dt760_175.QuoPartColumn.ColumnName, False)


           End Get

           Set(ByVal Value As System.Decimal)

               Me.SetField(Me(dt760_175.QuoPartColumn), Value, dt760_175.QuoPartColumn.ColumnName)

           End Set

       End Property
       Public ReadOnly Property QuoPart(ByVal bolNegative As Boolean) As System.Decimal

           Get

               Return Me.GetFieldDec(Me(dt760_175.QuoPartColumn), dt760_175.QuoPartColumn.ColumnName, bolNegative)

           End Get
       End Property

       Public Property CredIndir() As System.Int16
           Get
               ' The getter reads through the Int16 helper and does not check the allowed list.
               Return Me.GetFieldShort(Me(dt760_175.CredIndirColumn), dt760_175.CredIndirColumn.ColumnName)
           End Get
           Set(ByVal Value As System.Int16)
               'Controllo se il valore passato è fra quelli ammessi per il campo
               If Not ("0|1|2".Contains(Value.ToString)) Then
                   ' Value.ToString is searched as a substring of the allowed list, so 0, 1 and 2
                   ' pass. A value of 3 gives "3", which is not found, so the setter shows this
                   ' message and returns, leaving the field unchanged and throwing nothing.
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_175", Value.ToString()))
                   Return
               End If
               Me.SetField(Me(dt760_175.CredIndirColumn), Value, dt760_175.CredIndirColumn.ColumnName)
           End Set
       End Property

       Public Property Sys_NumArc() As System.String
           Get
               Return Me.GetFieldString(Me(dt760_175.Sys_NumArcColumn), dt760_175.Sys_NumArcColumn.ColumnName)
           End Get
           Set(ByVal Value As System.String)
               ' Sys_NumArc is part of the primary key, so changing it on an attached row can
               ' collide with another row's key and throw.
               Me.SetField(Me(dt760_175.Sys_NumArcColumn), Value, dt760_175.Sys_NumArcColumn.ColumnName)
           End Set
       End Property

       Public Property Sys_Identity() As System.Int32
           Get
               Return Me.GetFieldInt(Me(dt760_175.Sys_IdentityColumn), dt760_175.Sys_IdentityColumn.ColumnName)
           End Get
           Set(ByVal Value As System.Int32)
               ' Sys_Identity is normally set by the auto-increment at NewRow; assigning it here
               ' replaces that value, which must keep the key unique.
               Me.SetField(Me(dt760_175.Sys_IdentityColumn), Value, dt760_175.Sys_IdentityColumn.ColumnName)
           End Set
       End Property

       Public Property Sys_NumDic() As System.Int32
           Get
               Return Me.GetFieldInt(Me(dt760_175.Sys_NumDicColumn), dt760_175.Sys_NumDicColumn.ColumnName)
           End Get
           Set(ByVal Value As System.Int32)
               ' Needed before the row is added, because this column refuses DBNull and has no
               ' default.
               Me.SetField(Me(dt760_175.Sys_NumDicColumn), Value, dt760_175.Sys_NumDicColumn.ColumnName)
           End Set
       End Property

   End Class

   End Class
