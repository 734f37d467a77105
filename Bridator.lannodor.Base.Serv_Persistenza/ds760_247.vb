' Defines a typed DataSet with a single table, "760_247", of sixteen columns: fifteen strings with
' fixed maximum lengths and one auto-incrementing integer. The dataset either builds the table in
' code or, when deserialized, rebuilds it from a stored XML schema. In both paths the dataset
' caches the table in a field and the table caches its columns in fields, so InitVars must run
' again whenever the table object is replaced, as in deserialization and Clone. Rows are created
' as _760_247Row because the table overrides row creation, and each row property reaches its
' column through the table's cached fields. Two row properties, TipoSoc and Ordinam, check the
' value against a fixed list before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> Public Class ds760_247
     Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the dataset's only table, set by InitClass or InitVars. It is Nothing
    ''' when a deserialized schema has no table named "760_247".
    ''' </summary>
    Private dt760_247 As _760_247DataTable

	''' <summary>
	''' Builds the schema in code: the dataset name, constraint enforcement, and the table with its
	''' columns and key.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

    ''' <summary>
    ''' Deserialization path. The stored schema is applied first, so the table and its columns exist
    ''' before GetSerializationData loads row data into them.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' GetValue throws if the "XmlSchema" entry is absent. A stored Nothing makes strSchema
        ' Nothing, and the code falls back to InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created with only the schema table's name. The Merge below adds
            ' the schema's columns to it by matching the table name, so the table keeps its typed
            ' class but takes the stored column set rather than the one built in InitClass.
            If (Not (ds.Tables("760_247")) Is Nothing) Then Me.Tables.Add(New _760_247DataTable(ds.Tables("760_247")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, columns and tables missing here are taken from the
            ' schema dataset. With preserveChanges False, incoming values are not held back in
            ' favour of current ones.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow Merge, because the columns only exist from this point. Called any
            ' earlier, the column fields would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches and loads the serialized data into whichever schema was just set
        ' up.
        GetSerializationData(info, context)
    End Sub


	''' <summary>
	''' Rebinds the fields by name after the Tables collection was filled by something other than
	''' InitClass. If no table named "760_247" exists, the cast yields Nothing and the table-level
	''' rebind is skipped.
	''' </summary>
	Friend Sub InitVars()
		dt760_247 = CType(Me.Tables("760_247"), _760_247DataTable)
        If Not (dt760_247) Is Nothing Then dt760_247.InitVars()
	End Sub

	''' <summary>
	''' Adds a new table each time it runs. On a dataset that already holds a table named "760_247",
	''' Tables.Add would throw because of the duplicate name.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds760_247"
		EnforceConstraints = True

		dt760_247 = New _760_247DataTable()
		Me.Tables.Add(dt760_247)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection out of property persistence, since the
	''' constructors rebuild it.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same for Relations; this dataset defines none.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Linear scan that compares each table's exact runtime type, so a table whose type only
	''' derives from objtype does not match. Returns Nothing when no table matches. A match whose
	''' type is not a DataTableBase makes CType throw InvalidCastException.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim tb As Data.DataTable
		For Each tb In Tables
			If tb.GetType Is objtype Then Return CType(tb, DataTableBase)
		Next
		Return Nothing
	End Function
	''' <summary>
	''' Returns the cached field rather than looking up the table, so the value is only current
	''' after InitClass or InitVars.
	''' </summary>
	Public ReadOnly Property _760_247() As _760_247DataTable
		Get
			Return dt760_247
		End Get
	End Property
	''' <summary>
	''' MyBase.Clone copies the structure but no rows into a new ds760_247. InitVars then points the
	''' clone's field at the clone's own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_247 = CType(MyBase.Clone, ds760_247)
		cln.InitVars()
		Return cln
	End Function

	''' <summary>
	''' Typed table whose column fields are filled by InitClass on a fresh build or by InitVars when
	''' the columns already exist. The row class reads the fields through the public ...Column
	''' properties.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_247DataTable
		Inherits DataTableBase
		Implements IEnumerable

		''' <summary>
		''' One field per column. Each stays Nothing until InitClass or InitVars runs.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcKeyPrg As DataColumn
		Private dcDescr As DataColumn
		Private dcDataProd As DataColumn
		Private dcDiretta As DataColumn
		Private dcConDir As DataColumn
		Private dcKEYCAF As DataColumn
		Private dcTipoSoc As DataColumn
		Private dcCafSost As DataColumn
		Private dcOrdinam As DataColumn
		Private dcSocOrdini As DataColumn
		Private dcAccolta As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn

		''' <summary>
		''' Used by the dataset's InitClass. It builds every column first and then assigns the
		''' base-class settings.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_247")
			InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Used on deserialization. Only the source table's name is copied, so this table starts
		''' with no columns, and its fields stay Nothing until the dataset's InitVars runs after
		''' Merge.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
		End Sub


		Friend Sub InitVars()
			' Columns are looked up by name. A column absent from the schema leaves bridator field
			' Nothing, and the matching typed accessor then fails.
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcKeyPrg = MyBase.Columns("KeyPrg")
			dcDescr = MyBase.Columns("Descr")
			dcDataProd = MyBase.Columns("DataProd")
			dcDiretta = MyBase.Columns("Diretta")
			dcConDir = MyBase.Columns("ConDir")
			dcKEYCAF = MyBase.Columns("KEYCAF")
			dcTipoSoc = MyBase.Columns("TipoSoc")
			dcCafSost = MyBase.Columns("CafSost")
			dcOrdinam = MyBase.Columns("Ordinam")
			dcSocOrdini = MyBase.Columns("SocOrdini")
			dcAccolta = MyBase.Columns("Accolta")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
		End Sub

		''' <summary>
		''' The order in which columns are added here sets each column's index in every row.
		''' </summary>
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' Assigning a string longer than MaxLength throws ArgumentException. For example, a
			' 7-character DatVar is rejected because bridator limit is 6.
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyPrg.MaxLength = 3
			' KeyPrg is the only column tagged with the "PK" extended property. The tag is
			' metadata for other code and creates no constraint by itself.
			dcKeyPrg.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcKeyPrg)
			dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDescr.MaxLength = 40
			MyBase.Columns.Add(dcDescr)
			dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataProd.MaxLength = 8
			MyBase.Columns.Add(dcDataProd)
			dcDiretta = New DataColumn("Diretta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDiretta.MaxLength = 1
			MyBase.Columns.Add(dcDiretta)
			dcConDir = New DataColumn("ConDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcConDir.MaxLength = 4
			MyBase.Columns.Add(dcConDir)
			dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKEYCAF.MaxLength = 3
			MyBase.Columns.Add(dcKEYCAF)
			dcTipoSoc = New DataColumn("TipoSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcTipoSoc.MaxLength = 1
			MyBase.Columns.Add(dcTipoSoc)
			dcCafSost = New DataColumn("CafSost", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCafSost.MaxLength = 3
			MyBase.Columns.Add(dcCafSost)
			dcOrdinam = New DataColumn("Ordinam", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOrdinam.MaxLength = 1
			MyBase.Columns.Add(dcOrdinam)
			dcSocOrdini = New DataColumn("SocOrdini", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSocOrdini.MaxLength = 1
			MyBase.Columns.Add(dcSocOrdini)
			dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAccolta.MaxLength = 1
			MyBase.Columns.Add(dcAccolta)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' Sys_Identity is the only non-string column. With seed 1 and step 1, the first row
			' created gets 1 and the next gets 2, so callers need not assign it. AllowDBNull False
			' rejects a null value.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' KeyPrg plus Sys_NumArc form the primary key (the True argument), so both columns
			' become non-nullable. Adding a duplicate pair throws ConstraintException while
			' EnforceConstraints is on. FindByKey depends on this key, and bridator argument order must
			' match this column order.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc760_247", New DataColumn() {dcKeyPrg, dcSys_NumArc}, True))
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

		Public ReadOnly Property KeyPrgColumn() As DataColumn
			Get
				Return dcKeyPrg
			End Get
		End Property

		Public ReadOnly Property DescrColumn() As DataColumn
			Get
				Return dcDescr
			End Get
		End Property

		Public ReadOnly Property DataProdColumn() As DataColumn
			Get
				Return dcDataProd
			End Get
		End Property

		Public ReadOnly Property DirettaColumn() As DataColumn
			Get
				Return dcDiretta
			End Get
		End Property

		Public ReadOnly Property ConDirColumn() As DataColumn
			Get
				Return dcConDir
			End Get
		End Property

		Public ReadOnly Property KEYCAFColumn() As DataColumn
			Get
				Return dcKEYCAF
			End Get
		End Property

		Public ReadOnly Property TipoSocColumn() As DataColumn
			Get
				Return dcTipoSoc
			End Get
		End Property

		Public ReadOnly Property CafSostColumn() As DataColumn
			Get
				Return dcCafSost
			End Get
		End Property

		Public ReadOnly Property OrdinamColumn() As DataColumn
			Get
				Return dcOrdinam
			End Get
		End Property

		Public ReadOnly Property SocOrdiniColumn() As DataColumn
			Get
				Return dcSocOrdini
			End Get
		End Property

		Public ReadOnly Property AccoltaColumn() As DataColumn
			Get
				Return dcAccolta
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

		''' <summary>
		''' Rows.Count also counts rows marked Deleted until their changes are accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' The index is a position in Rows, and an out-of-range index throws. The cast holds
		''' because NewRowFromBuilder creates every row as a _760_247Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_247Row
			Get
				Return CType(MyBase.Rows(index), _760_247Row)
			End Get
		End Property

		Public Overrides Function Clone() As DataTable
			' The column fields are rebound so the clone's typed accessors read bridator own columns
			' and not those of the source table.
			Dim cln As _760_247DataTable = CType(MyBase.Clone(), _760_247DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returns a detached row with its defaults, including the next Sys_Identity value. The row
		''' joins the table only through Add_760_247Row.
		''' </summary>
		Public Function New_760_247Row() As _760_247Row
			Return CType(MyBase.NewRow(), _760_247Row)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
		''' change tracking keeps no deletion for it.
		''' </summary>
		Public Sub Remove_760_247Row(ByVal row As _760_247Row)
			MyBase.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding checks the row against the key and the length limits. A duplicate
		''' KeyPrg/Sys_NumArc pair, or Nothing in either key column, throws and leaves the row
		''' detached.
		''' </summary>
		Public Sub Add_760_247Row(ByVal row As _760_247Row)
			MyBase.Rows.Add(row)
		End Sub

		''' <summary>
		''' Items come back typed as Object. Each one is a _760_247Row, because the table creates no
		''' other row type.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Every row creation goes through here, including rows made while loading or merging data.
		''' This is what makes the casts in Item, New_760_247Row and FindByKey valid.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_247Row(builder)
		End Function

		''' <summary>
		''' Tells DataTable which type to use for the row arrays it builds, such as those returned
		''' by Select.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_247Row)
		End Function

        ''' <summary>
        ''' Rows.Find matches the primary key values in key-column order and returns Nothing when no
        ''' row matches. For example, FindByKey("A01", "1") returns only the row whose KeyPrg is
        ''' "A01" and whose Sys_NumArc is "1".
        ''' </summary>
        Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _760_247Row
            Return CType(MyBase.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _760_247Row)
        End Function
	End Class

	''' <summary>
	''' Typed row whose properties each pass the cell value and the column name to the base helpers
	''' GetFieldString, GetFieldInt or SetField.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_247Row
		Inherits DataRowBase
		''' <summary>
		''' Owning table, cached by the constructor.
		''' </summary>
		Private dt760_247 As _760_247DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' The owning table is cached once, so every typed property reads bridator column through
			' it.
			dt760_247 = CType(Me.Table, _760_247DataTable)
		End Sub

		''' <summary>
		''' Every plain property follows this pattern: the getter hands the current cell and the
		''' column name to GetFieldString, and the setter hands them to SetField together with the
		''' new value.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.FLAGColumn), dt760_247.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.FLAGColumn), Value, dt760_247.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.DatVarColumn), dt760_247.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.DatVarColumn), Value, dt760_247.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.OraVarColumn), dt760_247.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.OraVarColumn), Value, dt760_247.OraVarColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' First half of the primary key. On an attached row, a new value that repeats an existing
		''' KeyPrg/Sys_NumArc pair fails the unique constraint.
		''' </summary>
		Public Property KeyPrg() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.KeyPrgColumn), dt760_247.KeyPrgColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.KeyPrgColumn), Value, dt760_247.KeyPrgColumn.ColumnName)
			End Set
		End Property

		Public Property Descr() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.DescrColumn), dt760_247.DescrColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.DescrColumn), Value, dt760_247.DescrColumn.ColumnName)
			End Set
		End Property

		Public Property DataProd() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.DataProdColumn), dt760_247.DataProdColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.DataProdColumn), Value, dt760_247.DataProdColumn.ColumnName)
			End Set
		End Property

		Public Property Diretta() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.DirettaColumn), dt760_247.DirettaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.DirettaColumn), Value, dt760_247.DirettaColumn.ColumnName)
			End Set
		End Property

		Public Property ConDir() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.ConDirColumn), dt760_247.ConDirColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.ConDirColumn), Value, dt760_247.ConDirColumn.ColumnName)
			End Set
		End Property

		Public Property KEYCAF() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.KEYCAFColumn), dt760_247.KEYCAFColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.KEYCAFColumn), Value, dt760_247.KEYCAFColumn.ColumnName)
			End Set
		End Property

		Public Property TipoSoc() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.TipoSocColumn), dt760_247.TipoSocColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The value is tested against the pipe-separated list. A rejected value only shows
				' a message box: the field keeps bridator old value and no exception reaches the
				' caller. A Nothing value skips the check and clears the column.
				If Value IsNot Nothing AndAlso Not "0|1".Split("|"c).Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoc della tabella 760_247", Value.ToString))
				Else
					SetField(Me.Item(dt760_247.TipoSocColumn), Value, dt760_247.TipoSocColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property CafSost() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.CafSostColumn), dt760_247.CafSostColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.CafSostColumn), Value, dt760_247.CafSostColumn.ColumnName)
			End Set
		End Property

		Public Property Ordinam() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.OrdinamColumn), dt760_247.OrdinamColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' Same check as TipoSoc, with "0", "1" or "2" allowed. Matching is exact, so "2"
				' is stored, while "3" or " 2" only shows the message and leaves the old value in
				' place.
				If Value IsNot Nothing AndAlso Not "0|1|2".Split("|"c).Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 760_247", Value.ToString))
				Else
					SetField(Me.Item(dt760_247.OrdinamColumn), Value, dt760_247.OrdinamColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property SocOrdini() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.SocOrdiniColumn), dt760_247.SocOrdiniColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.SocOrdiniColumn), Value, dt760_247.SocOrdiniColumn.ColumnName)
			End Set
		End Property

		Public Property Accolta() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.AccoltaColumn), dt760_247.AccoltaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.AccoltaColumn), Value, dt760_247.AccoltaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Second half of the primary key. It holds a string of at most 3 characters, unlike the
		''' integer Sys_Identity.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me.Item(dt760_247.Sys_NumArcColumn), dt760_247.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me.Item(dt760_247.Sys_NumArcColumn), Value, dt760_247.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The getter goes through GetFieldInt. Assigning a value replaces the generated one, and
		''' because this column is in no unique constraint, a repeated value is not rejected.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me.Item(dt760_247.Sys_IdentityColumn), dt760_247.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me.Item(dt760_247.Sys_IdentityColumn), Value, dt760_247.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
	End Class

End Class
