' Defines a typed ADO.NET DataSet that holds one table named "760_098". A nested table class
' builds eighteen fixed columns and a four-column primary key, and a nested row class exposes each
' column as a property. Rows are created through the table, whose NewRowFromBuilder override hands
' out _760_098Row instances, and each row caches its owning table so its properties can reach the
' column objects. Both the dataset and the table cache references: the table field and the column
' fields. Those references must be rebound by InitVars whenever the structure does not come from
' InitClass, which happens in deserialization and cloning. Row properties route every read and
' write through helpers of the base row class and pass the column name along.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base

''' <summary>
''' The Serializable attribute pairs with the protected constructor taking SerializationInfo, which
''' rebuilds the dataset from its serialized form.
''' </summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds760_098
    Inherits Serv_DefBase.DataSetBase


	''' <summary>
	''' Cached reference to the dataset's only table, set by InitClass or InitVars and returned by
	''' the _760_098 property; it stays Nothing if a deserialized schema lacked the table.
	''' </summary>
	Private dt760_098 As _760_098DataTable

	''' <summary>
	''' Builds a fresh dataset whose table gets its columns and key from the nested table's
	''' InitClass.
	''' </summary>
	Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the structure is rebuilt from the "XmlSchema" entry first and
    ''' the rows are loaded only afterwards, because the data needs existing tables and columns to
    ''' land in; without a schema entry the default InitClass structure is used.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is looked up by name in the schema; if the schema does not contain it,
            ' nothing is added and InitVars later leaves the cached field Nothing.
            If ds.Tables("760_098") IsNot Nothing Then
                ' The New(table) constructor copies only the table name and the fixed base
                ' settings, so the table is added here with no columns yet.
                Me.Tables.Add(New _760_098DataTable(ds.Tables("760_098")))
            End If

            ' Name and constraint enforcement follow the serialized schema rather than the
            ' defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates any column present in the schema but not yet in the
            ' table. This is how the bare table gets bridator columns.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, since the columns exist only once the merge has created them
            ' and InitVars finds them by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into whichever structure was built above; both branches
        ' reach this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, to objects already
    ''' in the collections; needed after deserialization and cloning, when InitClass has not run.
    ''' </summary>
    Friend Sub InitVars()
        dt760_098 = CType(Me.Tables("760_098"), _760_098DataTable)
        If dt760_098 IsNot Nothing Then dt760_098.InitVars()
    End Sub

    ''' <summary>
    ''' Default structure, with constraint enforcement on so the table's unique key is checked as
    ''' rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_098"
        Me.EnforceConstraints = True
        dt760_098 = New _760_098DataTable()
        Me.Tables.Add(dt760_098)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the
    ''' structure travels in the schema instead, which is what the deserialization constructor
    ''' reads.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; no relations are defined on this dataset.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search that compares runtime types exactly, so a table whose type derives from
    ''' objtype does not match; returns the first match or Nothing, and Option Strict Off lets a
    ''' DataTable be returned as DataTableBase without an explicit cast.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function


	''' <summary>
	''' Typed access to the single table through the cached field rather than a lookup by name.
	''' </summary>
	Public ReadOnly Property [_760_098]() As _760_098DataTable
		Get
		Return dt760_098
		End Get
	End Property

    ''' <summary>
    ''' The clone is a new ds760_098, and bridator cached table field must point at bridator own table, not
    ''' this one's. InitVars rebinds it.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_098 = CType(MyBase.Clone, ds760_098)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table. InitClass defines the columns and key, the column fields give direct access to
    ''' them, and the row factory overrides make every row it creates a _760_098Row; enumerating it
    ''' yields the rows in collection order.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_098DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


		''' <summary>
		''' Column fields read by the row properties; they must point at columns of this exact table
		''' instance, which is why InitVars exists.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcTitoloQuadro As DataColumn
		Private dcMsgCod As DataColumn
		Private dcMsgQuadro As DataColumn
		Private dcMsgTesto As DataColumn
		Private dcRecIdx As DataColumn
		Private dcFormPadre As DataColumn
		Private dcTipoErrore As DataColumn
		Private dcFormCNM As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used when the dataset builds its own structure; it sets the same five base properties as
        ''' the other constructor, so a change to one must be copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_098")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used during deserialization: only the name of the given table is taken, not its columns,
        ''' which arrive later through the dataset's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name; a missing column leaves its field Nothing, and the
        ''' matching row property then fails on first use.
        ''' </summary>
        Friend Sub InitVars()
	        dcFLAG = Me.Columns("FLAG")
	        dcDatVar = Me.Columns("DatVar")
	        dcOraVar = Me.Columns("OraVar")
	        dcFlagEdit = Me.Columns("FlagEdit")
	        dcChiavePadre = Me.Columns("ChiavePadre")
	        dcChiaveCustom = Me.Columns("ChiaveCustom")
	        dcChiaveMov = Me.Columns("ChiaveMov")
	        dcTitoloQuadro = Me.Columns("TitoloQuadro")
	        dcMsgCod = Me.Columns("MsgCod")
	        dcMsgQuadro = Me.Columns("MsgQuadro")
	        dcMsgTesto = Me.Columns("MsgTesto")
	        dcRecIdx = Me.Columns("RecIdx")
	        dcFormPadre = Me.Columns("FormPadre")
	        dcTipoErrore = Me.Columns("TipoErrore")
	        dcFormCNM = Me.Columns("FormCNM")
	        dcSys_NumArc = Me.Columns("Sys_NumArc")
	        dcSys_Identity = Me.Columns("Sys_Identity")
	        dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order and ends with a unique constraint over ChiavePadre,
        ''' ChiaveCustom, ChiaveMov and Sys_NumArc flagged as primary key. That constraint becomes
        ''' the table's PrimaryKey, which FindByKey depends on, and two rows with the same four
        ''' values cannot both be in the table while constraints are enforced.
        ''' </summary>
        Private Sub InitClass()
	        ' All columns are strings with a MaxLength except Sys_Identity and Sys_NumDic;
	        ' assigning a longer string raises an exception, so a seven-character DatVar is
	        ' rejected because its limit is 6.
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
	        dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcChiavePadre.MaxLength = 4
	        ' The "PK" extended property is only a marker stored on the column; it creates no
	        ' constraint, and the key actually enforced is the one added at the end of InitClass.
	        dcChiavePadre.ExtendedProperties.Add("PK", True)
	        Me.Columns.Add(dcChiavePadre)
	        dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcChiaveCustom.MaxLength = 3
	        dcChiaveCustom.ExtendedProperties.Add("PK", True)
	        Me.Columns.Add(dcChiaveCustom)
	        dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcChiaveMov.MaxLength = 4
	        dcChiaveMov.ExtendedProperties.Add("PK", True)
	        Me.Columns.Add(dcChiaveMov)
	        dcTitoloQuadro = New DataColumn("TitoloQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcTitoloQuadro.MaxLength = 1
	        dcTitoloQuadro.ExtendedProperties.Add("PK", True)
	        Me.Columns.Add(dcTitoloQuadro)
	        dcMsgCod = New DataColumn("MsgCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcMsgCod.MaxLength = 2
	        Me.Columns.Add(dcMsgCod)
	        dcMsgQuadro = New DataColumn("MsgQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcMsgQuadro.MaxLength = 4
	        Me.Columns.Add(dcMsgQuadro)
	        dcMsgTesto = New DataColumn("MsgTesto", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcMsgTesto.MaxLength = 100
	        Me.Columns.Add(dcMsgTesto)
	        dcRecIdx = New DataColumn("RecIdx", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcRecIdx.MaxLength = 4
	        Me.Columns.Add(dcRecIdx)
	        dcFormPadre = New DataColumn("FormPadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcFormPadre.MaxLength = 8
	        Me.Columns.Add(dcFormPadre)
	        dcTipoErrore = New DataColumn("TipoErrore", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcTipoErrore.MaxLength = 1
	        Me.Columns.Add(dcTipoErrore)
	        dcFormCNM = New DataColumn("FormCNM", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcFormCNM.MaxLength = 8
	        Me.Columns.Add(dcFormCNM)
	        dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
	        dcSys_NumArc.MaxLength = 3
	        Me.Columns.Add(dcSys_NumArc)
	        ' Auto-increment with seed 1 and step 1: the first row created by this table gets 1,
	        ' the next 2, and so on, with the value assigned when the row is created rather than
	        ' when it is added.
	        dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
	        dcSys_Identity.AllowDBNull = False
	        dcSys_Identity.AutoIncrement = True
	        dcSys_Identity.AutoIncrementSeed = 1
	        dcSys_Identity.AutoIncrementStep = 1
	        Me.Columns.Add(dcSys_Identity)
	        ' Non-nullable with no default value, so a row whose Sys_NumDic was never set is
	        ' refused when it is added to the table.
	        dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
	        dcSys_NumDic.AllowDBNull = False
	        Me.Columns.Add(dcSys_NumDic)

            'Inserimento definizione Chiavi
            Me.Constraints.Add(New UniqueConstraint("Uqc760_098", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

		''' <summary>
		''' Column accessors return the cached fields, so they are Nothing until InitClass or
		''' InitVars has run.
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
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
			Return dcChiavePadre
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
		Public ReadOnly Property TitoloQuadroColumn() As DataColumn
			Get
			Return dcTitoloQuadro
			End Get
		End Property
		Public ReadOnly Property MsgCodColumn() As DataColumn
			Get
			Return dcMsgCod
			End Get
		End Property
		Public ReadOnly Property MsgQuadroColumn() As DataColumn
			Get
			Return dcMsgQuadro
			End Get
		End Property
		Public ReadOnly Property MsgTestoColumn() As DataColumn
			Get
			Return dcMsgTesto
			End Get
		End Property
		Public ReadOnly Property RecIdxColumn() As DataColumn
			Get
			Return dcRecIdx
			End Get
		End Property
		Public ReadOnly Property FormPadreColumn() As DataColumn
			Get
			Return dcFormPadre
			End Get
		End Property
		Public ReadOnly Property TipoErroreColumn() As DataColumn
			Get
			Return dcTipoErrore
			End Get
		End Property
		Public ReadOnly Property FormCNMColumn() As DataColumn
			Get
			Return dcFormCNM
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
		''' Same as Rows.Count, which includes rows marked Deleted until their changes are accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
			Return Me.Rows.Count
			End Get
		End Property
        ''' <summary>
        ''' Casts the row at a zero-based position; an index outside 0 to Count-1 raises an
        ''' exception from the rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_098Row
            Get
                Return CType(Me.Rows(index), _760_098Row)
            End Get
        End Property


        ''' <summary>
        ''' The cloned table has the same columns but bridator own DataColumn objects. InitVars repoints
        ''' the cached fields at them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_098DataTable = CType(MyBase.Clone, _760_098DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The new row is detached: it carries this table's columns and an identity value but is
        ''' not in Rows until Add_760_098Row is called.
        ''' </summary>
        Public Function New_760_098Row() As _760_098Row
            Return CType(Me.NewRow, _760_098Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so the removal leaves no pending change behind.
        ''' </summary>
        Public Sub Remove_760_098Row(ByVal row As _760_098Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the non-null columns and the four-column key; a duplicate key or an unset
        ''' Sys_NumDic makes the add throw and leaves the row detached.
        ''' </summary>
        Public Sub Add_760_098Row(ByVal row As _760_098Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow; returning the typed row here is what lets the casts in New_760_098Row,
        ''' Item and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_098Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the framework, which uses it when creating rows for this table
        ''' on its own.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_098Row)
        End Function

		''' <summary>
		''' Values must follow the key's column order of ChiavePadre, ChiaveCustom, ChiaveMov,
		''' Sys_NumArc, because Rows.Find matches them by position against PrimaryKey; no match
		''' returns Nothing.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_098Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_098Row)
        End Function

    End Class


	''' <summary>
	''' Typed row: each property reads or writes one column of its own row through the base class
	''' helpers, reaching the column object via the cached table.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_098Row
		Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table captured once at construction, so the properties need no cast per access.
        ''' </summary>
        Private dt760_098 As _760_098DataTable

        ''' <summary>
        ''' Reached through the table's NewRowFromBuilder, whose builder ties the row to that table,
        ''' so Me.Table is already the typed table here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_098 = CType(Me.Table, _760_098DataTable)
        End Sub


		''' <summary>
		''' Getters pass the current cell value, which may be DBNull, together with the column name
		''' to GetFieldString; setters pass the current cell, the new value and the name to
		''' SetField.
		''' </summary>
		Public Property FLAG() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.FLAGColumn), dt760_098.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.FLAGColumn), Value, dt760_098.FLAGColumn.ColumnName)
            End Set
		End Property

		Public Property DatVar() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.DatVarColumn), dt760_098.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.DatVarColumn), Value, dt760_098.DatVarColumn.ColumnName)
            End Set
		End Property

		Public Property OraVar() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.OraVarColumn), dt760_098.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.OraVarColumn), Value, dt760_098.OraVarColumn.ColumnName)
            End Set
		End Property

		Public Property FlagEdit() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.FlagEditColumn), dt760_098.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.FlagEditColumn), Value, dt760_098.FlagEditColumn.ColumnName)
            End Set
		End Property

		Public Property ChiavePadre() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.ChiavePadreColumn), dt760_098.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.ChiavePadreColumn), Value, dt760_098.ChiavePadreColumn.ColumnName)
            End Set
		End Property

		Public Property ChiaveCustom() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.ChiaveCustomColumn), dt760_098.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.ChiaveCustomColumn), Value, dt760_098.ChiaveCustomColumn.ColumnName)
            End Set
		End Property

		Public Property ChiaveMov() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.ChiaveMovColumn), dt760_098.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.ChiaveMovColumn), Value, dt760_098.ChiaveMovColumn.ColumnName)
            End Set
		End Property

		Public Property TitoloQuadro() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.TitoloQuadroColumn), dt760_098.TitoloQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.TitoloQuadroColumn), Value, dt760_098.TitoloQuadroColumn.ColumnName)
            End Set
		End Property

		Public Property MsgCod() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.MsgCodColumn), dt760_098.MsgCodColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.MsgCodColumn), Value, dt760_098.MsgCodColumn.ColumnName)
            End Set
		End Property

		Public Property MsgQuadro() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.MsgQuadroColumn), dt760_098.MsgQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.MsgQuadroColumn), Value, dt760_098.MsgQuadroColumn.ColumnName)
            End Set
		End Property

		Public Property MsgTesto() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.MsgTestoColumn), dt760_098.MsgTestoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.MsgTestoColumn), Value, dt760_098.MsgTestoColumn.ColumnName)
            End Set
		End Property

		Public Property RecIdx() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.RecIdxColumn), dt760_098.RecIdxColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.RecIdxColumn), Value, dt760_098.RecIdxColumn.ColumnName)
            End Set
		End Property

		Public Property FormPadre() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.FormPadreColumn), dt760_098.FormPadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.FormPadreColumn), Value, dt760_098.FormPadreColumn.ColumnName)
            End Set
		End Property

		Public Property TipoErrore() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.TipoErroreColumn), dt760_098.TipoErroreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.TipoErroreColumn), Value, dt760_098.TipoErroreColumn.ColumnName)
            End Set
		End Property

		Public Property FormCNM() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.FormCNMColumn), dt760_098.FormCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.FormCNMColumn), Value, dt760_098.FormCNMColumn.ColumnName)
            End Set
		End Property

		Public Property Sys_NumArc() As System.String
            Get
            Return Me.GetFieldString(Me(dt760_098.Sys_NumArcColumn), dt760_098.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
            Me.SetField(Me(dt760_098.Sys_NumArcColumn), Value, dt760_098.Sys_NumArcColumn.ColumnName)
            End Set
		End Property

		''' <summary>
		''' Int32 columns go through GetFieldInt instead of GetFieldString; this column normally
		''' gets its value from the auto-increment counter when the row is created.
		''' </summary>
		Public Property Sys_Identity() As System.Int32
            Get
            Return Me.GetFieldInt(Me(dt760_098.Sys_IdentityColumn), dt760_098.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
            Me.SetField(Me(dt760_098.Sys_IdentityColumn), Value, dt760_098.Sys_IdentityColumn.ColumnName)
            End Set
		End Property

		''' <summary>
		''' The row must have this set before it is added, since the column refuses null.
		''' </summary>
		Public Property Sys_NumDic() As System.Int32
            Get
            Return Me.GetFieldInt(Me(dt760_098.Sys_NumDicColumn), dt760_098.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
            Me.SetField(Me(dt760_098.Sys_NumDicColumn), Value, dt760_098.Sys_NumDicColumn.ColumnName)
            End Set
		End Property

	End Class


End Class
