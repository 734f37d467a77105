' Defines a typed DataSet with one table named "760_134", the table type that builds its columns
' and keeps one field per column, and the row type whose properties read and write those columns
' through base-class helpers. The column fields live in the table and must be bound before any row
' is read or written. InitClass binds them when the table is built from scratch, and InitVars
' binds them after columns arrive from a schema or a clone. The data set's own field to the table
' is bound the same way, so each constructor and Clone ends by setting it. Rows come only from the
' table's NewRowFromBuilder, so every row is a typed row that holds a reference back to its table.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_134". The nested table creates typed rows, defines
''' bridator columns and enforces a five-column unique key.
''' </summary>
<Serializable(), Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_134
	Inherits DataSetBase
    ''' <summary>
    ''' Typed reference to the table inside Tables. InitClass or InitVars sets it, and the _760_134
    ''' property returns it.
    ''' </summary>
    Private dt760_134 as _760_134DataTable
	''' <summary>
	''' Builds an empty data set from scratch. InitClass creates and adds the table, and the table's
	''' own constructor defines every column and the key.
	''' </summary>
	Sub New()
        MyBase.New()
        InitClass()
    End Sub

	''' <summary>
	''' Serialization constructor. When the XmlSchema entry holds a schema, the structure is rebuilt
	''' from it rather than from InitClass. When the entry holds Nothing, the Else branch builds the
	''' default structure as the parameterless constructor does.
	''' </summary>
	Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty, with only its name. Its columns arrive in the Merge
            ' below, because MissingSchemaAction.Add lets Merge create the columns the target
            ' lacks.
            If Not (ds.Tables("760_134") Is Nothing) Then Me.Tables.Add(New _760_134DataTable(ds.Tables("760_134")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. Before Merge the typed table has no columns, so every
            ' column field would be bound to Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Runs in both branches, after the table and its columns exist.
        Me.GetSerializationData(info, context)
    End Sub

	''' <summary>
	''' Rebinds the typed field by table name. If no table named "760_134" exists, the lookup yields
	''' Nothing and the table's InitVars is skipped. A table of another type under that name makes
	''' CType throw InvalidCastException.
	''' </summary>
	Friend Sub InitVars()
		dt760_134 = CType(Me.Tables("760_134"), _760_134DataTable)
		If (Not (dt760_134) Is Nothing) Then dt760_134.InitVars()
    End Sub

	Private Sub InitClass()
		Me.DataSetName = "ds760_134"
		' With EnforceConstraints True, the table's unique key and its non-null columns are
		' checked as each row is added.
		Me.EnforceConstraints = True
		dt760_134 = New _760_134DataTable()
        Me.Tables.Add(dt760_134)
    End Sub

	''' <summary>
	''' Returning False stops Tables from being persisted as a property of its own. Rebuilding the
	''' structure relies on the XmlSchema entry read by the serialization constructor.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
	
    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype. It
    ''' returns Nothing when none matches, so the result must be checked before use. For example,
    ''' GetType(_760_134DataTable) returns this data set's table, while GetType(DataTableBase)
    ''' matches nothing.
    ''' </summary>
    Public function GetTabellaByType(objtype as Type) as DataTableBase
		
			For each dt as DataTable in Tables
				' Type equality is exact, so a derived table type does not match a base type.
				' DirectCast throws InvalidCastException if the matching table does not derive
				' from DataTableBase.
				If Equals(dt.GetType, objtype) Then Return DirectCast(dt, DataTableBase)
			Next
			Return nothing 
		
	End Function
	
	''' <summary>
	''' Returns Nothing if InitVars found no table named "760_134".
	''' </summary>
	Public ReadOnly Property  _760_134() As _760_134DataTable
		Get
			Return dt760_134
        End Get
    End Property
	
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_134 = CType(MyBase.Clone, ds760_134)
		' The base Clone copies the structure into a new instance. InitVars rebinds the typed
		' field to the table now in the clone's Tables, so the _760_134 property returns the
		' clone's table and not another one.
		cln.InitVars
		Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_134". It holds one DataColumn field per column, built by InitClass or
    ''' bound by InitVars, and makes every row a _760_134Row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_134DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field points to the column of the same name in this table. Row accessors read
        ''' these fields on every get and set, so all of them must be bound before rows are used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcRedd As DataColumn
        Private dcFondi As DataColumn
        Private dcCredEstero As DataColumn
        Private dcRit As DataColumn
        Private dcEccImp As DataColumn
        Private dcAltriCred As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpEst As DataColumn
        Private dcRecImpSos As DataColumn
        Private dcTrustEstero As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the data set's InitClass. InitClass builds every column and the unique key
        ''' before the base properties are set.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_134")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema= ""
            OrdineAggiornamento = 0
            
            ProgramNs = "lannodor" 
        End Sub

        ''' <summary>
        ''' Used by the serialization constructor. It takes only the name and builds no columns, so
        ''' the caller must supply the columns and then call InitVars.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            
            ProgramNs = "lannodor" 
        End Sub
        
        ''' <summary>
        ''' Looks up each column by name. A column missing from Columns leaves its field as Nothing,
        ''' and the matching row property then fails on access.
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
            dcRedd = MyBase.Columns("Redd")
            dcFondi = MyBase.Columns("Fondi")
            dcCredEstero = MyBase.Columns("CredEstero")
            dcRit = MyBase.Columns("Rit")
            dcEccImp = MyBase.Columns("EccImp")
            dcAltriCred = MyBase.Columns("AltriCred")
            dcAccVers = MyBase.Columns("AccVers")
            dcImpEst = MyBase.Columns("ImpEst")
            dcRecImpSos = MyBase.Columns("RecImpSos")
            dcTrustEstero = MyBase.Columns("TrustEstero")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        
        Private Sub InitClass()


            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Setting a string longer than MaxLength throws ArgumentException. For example, a
            ' two-character value for FLAG fails, and so does a seven-character DatVar.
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
            ' The "PK" extended property is metadata only and adds no constraint. Its marking
            ' covers three of the five columns in the key built at the end of InitClass.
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

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(dcCodFis)

            ' The Int64 columns keep the default AllowDBNull of True and have no default value, so
            ' a new row holds DBNull in them until it is set.
            dcRedd = New DataColumn("Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedd)

            dcFondi = New DataColumn("Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFondi)

            dcCredEstero = New DataColumn("CredEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredEstero)

            dcRit = New DataColumn("Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRit)

            dcEccImp = New DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImp)

            dcAltriCred = New DataColumn("AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAltriCred)

            dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccVers)

            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEst)

            dcRecImpSos = New DataColumn("RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRecImpSos)

            dcTrustEstero = New DataColumn("TrustEstero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrustEstero.MaxLength = 1
            MyBase.Columns.Add(dcTrustEstero)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement gives each new row the next value starting at 1 with step 1. The first
            ' row gets 1, the next 2, then 3, and so on, counting per table.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-null with no default value, so Sys_NumDic must be set before Add_760_134Row.
            ' Otherwise Rows.Add throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)



            ' Passing True makes the five columns the table's PrimaryKey, which is what Rows.Find
            ' in FindByKey relies on. A primary key also makes its columns non-null, so the four
            ' string key parts need values before Add. Sys_Identity auto-increments, so rows from
            ' NewRow normally differ in it even when the other four parts match. A duplicate key
            ' arises only when Sys_Identity is set explicitly or data is loaded, and then Add
            ' throws ConstraintException.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_134", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, true))
 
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

		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property

		Public ReadOnly Property ReddColumn() As DataColumn
			Get
				Return dcRedd
			End Get
		End Property

		Public ReadOnly Property FondiColumn() As DataColumn
			Get
				Return dcFondi
			End Get
		End Property

		Public ReadOnly Property CredEsteroColumn() As DataColumn
			Get
				Return dcCredEstero
			End Get
		End Property

		Public ReadOnly Property RitColumn() As DataColumn
			Get
				Return dcRit
			End Get
		End Property

		Public ReadOnly Property EccImpColumn() As DataColumn
			Get
				Return dcEccImp
			End Get
		End Property

		Public ReadOnly Property AltriCredColumn() As DataColumn
			Get
				Return dcAltriCred
			End Get
		End Property

		Public ReadOnly Property AccVersColumn() As DataColumn
			Get
				Return dcAccVers
			End Get
		End Property

		Public ReadOnly Property ImpEstColumn() As DataColumn
			Get
				Return dcImpEst
			End Get
		End Property

		Public ReadOnly Property RecImpSosColumn() As DataColumn
			Get
				Return dcRecImpSos
			End Get
		End Property

		Public ReadOnly Property TrustEsteroColumn() As DataColumn
			Get
				Return dcTrustEstero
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
		''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_134Row
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count minus 1. The
                ' cast always succeeds because rows are built by NewRowFromBuilder.
                Return CType(Me.Rows(index), _760_134Row)
            End Get
        End Property

		Public Overrides Function Clone() As DataTable
			Dim cln As _760_134DataTable = CType(MyBase.Clone, _760_134DataTable)
			' Without InitVars, the clone's column fields would not refer to the clone's own
			' columns, and its row accessors would not work.
			cln.InitVars()
			Return cln
        End Function
        
		''' <summary>
		''' The row is created detached and only joins the table through Add_760_134Row. Bridator
		''' Sys_Identity value is assigned here.
		''' </summary>
		Public Function New_760_134Row() As _760_134Row
			' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row has
			' DBNull in the key strings and in Sys_NumDic, and these need values before it is
			' added.
			Return CType(Me.NewRow, _760_134Row)
        End Function

		Public Sub Remove_760_134Row(ByVal row As _760_134Row)
			' Rows.Remove takes the row out of the collection entirely instead of marking it
			' Deleted. No deletion is then left for a later update to see.
			Me.Rows.Remove(row)
        End Sub

		Public Sub Add_760_134Row(ByVal row As _760_134Row)
			' Constraints are checked here. A duplicate five-part key throws ConstraintException,
			' a null Sys_NumDic or key part throws NoNullAllowedException, and a row created by
			' another table throws ArgumentException.
			Me.Rows.Add(row)
        End Sub

		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Enumerates the same rows as Rows, including rows marked Deleted.
			Return Me.Rows.GetEnumerator
        End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' Every row the table creates, whether new or loaded, is a _760_134Row, which the
			' casts in Item, New_760_134Row and FindByKey depend on.
			Return New _760_134Row(builder)
        End Function

		Protected Overrides Function GetRowType() As System.Type
			' Tells the base DataTable which element type to use when it builds typed row arrays.
			Return GetType(_760_134Row)
        End Function
        ''' <summary>
        ''' The arguments must follow the order of the key columns in Uqc760_134, with Sys_Identity
        ''' last. The method returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As string, ByVal ChiavePadreCustom As string, ByVal ChiaveCustom As string, ByVal Sys_NumArc As string, ByVal Sys_Identity As integer) As _760_134Row
            Return CType(Me.Rows.Find(New Object(){          ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_134Row)
        End Function
    End Class
	
	''' <summary>
	''' Typed row whose properties turn each column into a String, Int64 or Integer through the
	''' helpers of DataRowBase.
	''' </summary>
	<Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_134Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once, whose column fields every accessor reads.
        ''' </summary>
        Private dt760_134 as _760_134DataTable

		''' <summary>
		''' The row keeps bridator table at construction, and every accessor reads that table's column
		''' fields. The table's InitVars or InitClass must have run first.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_134 = CType(Me.Table, _760_134DataTable)
        End Sub

		Public Property FLAG() As String
			Get
                ' Each getter passes the raw value, taken through the column object bound in the
                ' table, together with the column name to a base helper. The setters pass the new
                ' value in the same way.
                Return GetFieldString(Me(dt760_134.FLAGColumn), dt760_134.FLAGColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.FLAGColumn), value, dt760_134.FLAGColumn.ColumnName)
			End Set
        End Property

		Public Property DatVar() As String
			Get
                Return GetFieldString(Me(dt760_134.DatVarColumn), dt760_134.DatVarColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.DatVarColumn), value, dt760_134.DatVarColumn.ColumnName)
			End Set
        End Property

		Public Property OraVar() As String
			Get
                Return GetFieldString(Me(dt760_134.OraVarColumn), dt760_134.OraVarColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.OraVarColumn), value, dt760_134.OraVarColumn.ColumnName)
			End Set
        End Property

		Public Property FlagEdit() As String
			Get
                Return GetFieldString(Me(dt760_134.FlagEditColumn), dt760_134.FlagEditColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.FlagEditColumn), value, dt760_134.FlagEditColumn.ColumnName)
			End Set
        End Property

		Public Property ChiavePadreDic() As String
			Get
                Return GetFieldString(Me(dt760_134.ChiavePadreDicColumn), dt760_134.ChiavePadreDicColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.ChiavePadreDicColumn), value, dt760_134.ChiavePadreDicColumn.ColumnName)
			End Set
        End Property

		Public Property ChiavePadreCustom() As String
			Get
                Return GetFieldString(Me(dt760_134.ChiavePadreCustomColumn), dt760_134.ChiavePadreCustomColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.ChiavePadreCustomColumn), value, dt760_134.ChiavePadreCustomColumn.ColumnName)
			End Set
        End Property

		Public Property ChiaveCustom() As String
			Get
                Return GetFieldString(Me(dt760_134.ChiaveCustomColumn), dt760_134.ChiaveCustomColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.ChiaveCustomColumn), value, dt760_134.ChiaveCustomColumn.ColumnName)
			End Set
        End Property

		Public Property CodFis() As String
			Get
                Return GetFieldString(Me(dt760_134.CodFisColumn), dt760_134.CodFisColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.CodFisColumn), value, dt760_134.CodFisColumn.ColumnName)
			End Set
        End Property

		Public Property Redd() As Int64
			Get
                ' The plain getter always passes False as the last helper argument. The read-only
                ' overload below lets the caller choose that argument.
                Return GetFieldlong(Me(dt760_134.ReddColumn), dt760_134.ReddColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.ReddColumn), value, dt760_134.ReddColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property Redd(ByVal bolNegative As Boolean) As Int64
			Get
				' Assigning to the property name sets the return value of this Get.
				Redd = GetFieldlong(Me(dt760_134.ReddColumn), dt760_134.ReddColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property Fondi() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.FondiColumn), dt760_134.FondiColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.FondiColumn), value, dt760_134.FondiColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property Fondi(ByVal bolNegative As Boolean) As Int64
			Get
				Fondi = GetFieldlong(Me(dt760_134.FondiColumn), dt760_134.FondiColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property CredEstero() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.CredEsteroColumn), dt760_134.CredEsteroColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.CredEsteroColumn), value, dt760_134.CredEsteroColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property CredEstero(ByVal bolNegative As Boolean) As Int64
			Get
				CredEstero = GetFieldlong(Me(dt760_134.CredEsteroColumn), dt760_134.CredEsteroColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property Rit() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.RitColumn), dt760_134.RitColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.RitColumn), value, dt760_134.RitColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property Rit(ByVal bolNegative As Boolean) As Int64
			Get
				Rit = GetFieldlong(Me(dt760_134.RitColumn), dt760_134.RitColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property EccImp() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.EccImpColumn), dt760_134.EccImpColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.EccImpColumn), value, dt760_134.EccImpColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Int64
			Get
				EccImp = GetFieldlong(Me(dt760_134.EccImpColumn), dt760_134.EccImpColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property AltriCred() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.AltriCredColumn), dt760_134.AltriCredColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.AltriCredColumn), value, dt760_134.AltriCredColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property AltriCred(ByVal bolNegative As Boolean) As Int64
			Get
				AltriCred = GetFieldlong(Me(dt760_134.AltriCredColumn), dt760_134.AltriCredColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property AccVers() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.AccVersColumn), dt760_134.AccVersColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.AccVersColumn), value, dt760_134.AccVersColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Int64
			Get
				AccVers = GetFieldlong(Me(dt760_134.AccVersColumn), dt760_134.AccVersColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property ImpEst() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.ImpEstColumn), dt760_134.ImpEstColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.ImpEstColumn), value, dt760_134.ImpEstColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
			Get
				ImpEst = GetFieldlong(Me(dt760_134.ImpEstColumn), dt760_134.ImpEstColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property RecImpSos() As Int64
			Get
                Return GetFieldlong(Me(dt760_134.RecImpSosColumn), dt760_134.RecImpSosColumn.ColumnName,False)  
            End Get
			Set 
                SetField(Me(dt760_134.RecImpSosColumn), value, dt760_134.RecImpSosColumn.ColumnName)
			End Set
        End Property

		Public ReadOnly Property RecImpSos(ByVal bolNegative As Boolean) As Int64
			Get
				RecImpSos = GetFieldlong(Me(dt760_134.RecImpSosColumn), dt760_134.RecImpSosColumn.ColumnName,bolNegative)  
			End Get
        End Property

		Public Property TrustEstero() As String
			Get
                Return GetFieldString(Me(dt760_134.TrustEsteroColumn), dt760_134.TrustEsteroColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.TrustEsteroColumn), value, dt760_134.TrustEsteroColumn.ColumnName)
			End Set
        End Property

		''' <summary>
		''' Sys_NumArc is one of the five key parts, so changing it on an added row is checked
		''' against the unique key.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
                Return GetFieldString(Me(dt760_134.Sys_NumArcColumn), dt760_134.Sys_NumArcColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.Sys_NumArcColumn), value, dt760_134.Sys_NumArcColumn.ColumnName)
			End Set
        End Property

		''' <summary>
		''' Setting Sys_Identity explicitly overrides the auto-increment value. A value already used
		''' by a row with the same other four key parts throws ConstraintException.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
                Return GetFieldInt(Me(dt760_134.Sys_IdentityColumn), dt760_134.Sys_IdentityColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.Sys_IdentityColumn), value, dt760_134.Sys_IdentityColumn.ColumnName)
			End Set
        End Property

		''' <summary>
		''' Sys_NumDic rejects DBNull, so it must hold a value before the row is added.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
                Return GetFieldInt(Me(dt760_134.Sys_NumDicColumn), dt760_134.Sys_NumDicColumn.ColumnName)
            End Get
			Set 
                SetField(Me(dt760_134.Sys_NumDicColumn), value, dt760_134.Sys_NumDicColumn.ColumnName)
			End Set
        End Property

	End Class
	
End Class
