' Gives typed access to one in-memory table, "760_325", which has fourteen columns and a
' five-column primary key, built on the project's DataSetBase, DataTableBase and DataRowBase. A
' new ds760_325 builds the table and its columns in code. The deserializing constructor instead
' rebuilds them from a stored XML schema and then binds the column fields by name through
' InitVars. The table class caches one DataColumn per column and offers row creation, lookup by
' key and enumeration. Each _760_325Row reads and writes its typed properties through the base
' field helpers, using the cached columns of its table, so those fields must be bound before any
' row property is used.
Option Strict Off
Option Explicit On


Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_325"; the table and bridator column fields are bound by
''' InitClass or InitVars.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_325
	Inherits DataSetBase
	
	''' <summary>
	''' Cached reference to the table in Tables; the _760_325 property returns it, so it must be
	''' refreshed whenever Tables is rebuilt, as InitVars and Clone do.
	''' </summary>
	Private dt760_325 As _760_325DataTable
	
	''' <summary>
	''' Builds the table and its column definitions from code, so the instance is usable without any
	''' schema being supplied.
	''' </summary>
	Sub New()
		MyBase.New
		InitClass
	End Sub
	
	'Costruttore protected richiamato in fase di deserializzazione
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws a SerializationException if no "XmlSchema" entry was stored; the
        ' schema-less branch below runs only when the entry exists but holds Nothing.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(system.String)), System.String)
        If Not (schema Is Nothing) Then
            'Schema Noto
            Dim ds As DataSet = New DataSet()
            ' The temporary DataSet receives only the schema here, so the tables taken from it
            ' start with structure and no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' If the stored schema has no table of this name, nothing is added, and InitVars later
            ' leaves dt760_325 as Nothing.
            If Not (ds.Tables("760_325") Is Nothing) Then
                ' The table-copying constructor takes only the name and adds no columns; the
                ' columns come from the Merge below.
                Me.Tables.Add(New _760_325DataTable(ds.Tables("760_325")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, columns and constraints that the typed table lacks are
            ' copied from the schema, matched by table name, which is what fills in the empty
            ' table added above.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it the columns do not exist, and the field lookups
            ' would all return Nothing.
            InitVars()
        Else
            'Schema non Noto
            InitClass()
        End If
        ' Runs last so the base class reads the remaining serialized data into a fully built
        ' table.
        GetSerializationData(info, context)
    End Sub
    
    'Routine di Inizializzazione delle Variabili Interne
    Friend Sub InitVars()
		' A failed cast throws, but a missing table only leaves the field as Nothing, which the
		' next line guards against.
		dt760_325 = CType(Tables("760_325"), _760_325DataTable)
		If Not dt760_325 Is Nothing Then dt760_325.InitVars
	End Sub
	
    'Routine di Inizializzazione della Classe
    Private Sub InitClass()
        DataSetName = "ds760_325"
        EnforceConstraints = True
        
        ' This order keeps the cached field and the Tables entry pointing to the same instance.
        dt760_325 = New _760_325DataTable()
        Tables.Add(dt760_325)
    End Sub
    
    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as a separate property; the
    ''' constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match; returns the first
    ''' matching table, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If object.Equals(dt.GetType(), objtype) Then
                Return Ctype(dt,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
	Public ReadOnly Property _760_325() As _760_325DataTable
		Get 
			Return dt760_325
		End Get
	End Property
	
    'Override del Metodo Clone che, a partire dal DataSet vuoto, invoca l'InitVars() dei vari DataTable
	Overrides Function Clone() As DataSet
		' The base Clone copies only the structure; the copy's cached table and column fields are
		' bound by the InitVars call that follows.
		Dim tmp As ds760_325 = CType(MyBase.Clone,ds760_325)
		tmp.InitVars 
		Return tmp
	End Function
	
	
	''' <summary>
	''' Typed table whose column fields are set either by InitClass, for a new table, or by
	''' InitVars, for a table whose columns arrive later from a schema.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_325DataTable
		Inherits DataTableBase
		Implements IEnumerable
		
		''' <summary>
		''' Cached column references read by every accessor and row property; each stays Nothing if
		''' InitVars finds no column of that name.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalcolo As DataColumn
		Private dcCodFis As DataColumn
		Private dcRendAttr As DataColumn
		Private dcRendAttr_Ires As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' InitClass runs before the base settings are assigned, so the columns and the key exist
		''' as soon as the table is constructed.
		''' </summary>
		Friend Sub New()
            MyBase.New("760_325")
            InitClass
            NomeDatabase = "BNSTUDIO-2023"
            yearfordbunico="2023"
            schema=""
            ordineaggiornamento=0
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Assigns the same base settings as the other constructor, so a table rebuilt during
        ''' deserialization carries the same values as one created in code.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            yearfordbunico="2023"
            schema=""
            ordineaggiornamento=0
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' The DataColumnCollection indexer returns Nothing for an unknown name rather than
        ''' throwing, so a schema lacking a column leaves its field unset without any error.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
			dcDatVar = Columns("DatVar")
			dcOraVar = Columns("OraVar")
			dcFlagEdit = Columns("FlagEdit")
			dcChiavePadreDic = Columns("ChiavePadreDic")
			dcChiavePadreCustom = Columns("ChiavePadreCustom")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcCalcolo = Columns("Calcolo")
			dcCodFis = Columns("CodFis")
			dcRendAttr = Columns("RendAttr")
			dcRendAttr_Ires = Columns("RendAttr_Ires")
			dcSys_NumArc = Columns("Sys_NumArc")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
			' MaxLength is enforced when a value reaches the column, so storing "AB" in FLAG
			' (MaxLength 1) raises an ArgumentException.
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" extended property marks only these three columns, while the key built at
			' the end of InitClass also includes Sys_NumArc and Sys_Identity.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCalcolo)
			dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 16
			Columns.Add(dcCodFis)
			dcRendAttr = New DataColumn("RendAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRendAttr)
			dcRendAttr_Ires = New DataColumn("RendAttr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRendAttr_Ires)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)
			' New rows get successive values starting at 1 (1, 2, 3, ...), so the key stays unique
			' within one table even when the other four key columns repeat.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = false
			dcSys_Identity.AutoIncrement = true
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			' AllowDBNull is False with no default value, so adding a row whose Sys_NumDic was
			' never set throws a NoNullAllowedException.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = false
			Columns.Add(dcSys_NumDic)
			' The final True makes this constraint the table's primary key; Rows.Find in FindByKey
			' depends on it and expects values in this same column order.
			constraints.add( new UniqueConstraint( "Uqc760_325", new DataColumn() { dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity }, true ) )

        End Sub
        
        'Metodi di Accesso Proprieta' Tabella e Ad Array Rows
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
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return dcCalcolo
			End Get
		End Property
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property
		Public ReadOnly Property RendAttrColumn() As DataColumn
			Get
				Return dcRendAttr
			End Get
		End Property
		Public ReadOnly Property RendAttr_IresColumn() As DataColumn
			Get
				Return dcRendAttr_Ires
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
		''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' An index outside 0 to Count - 1 throws from the Rows collection rather than returning
		''' Nothing.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_325Row
			Get
				Return CType(Rows(index),_760_325Row)
			End Get
		End Property
		
		''' <summary>
		''' Rebinds the copy's column fields, which the base Clone leaves unset.
		''' </summary>
		Overrides Function Clone() As DataTable
			Dim tmp As _760_325DataTable = CType(MyBase.Clone,_760_325DataTable)
			tmp.InitVars
			return tmp
		End Function
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays
        ''' detached, and its key and non-null rules are not checked until Add_760_325Row.
        ''' </summary>
        Public Function New_760_325Row() As _760_325Row
				Return CType(NewRow,_760_325Row)
        End Function
        
        Public Sub Remove_760_325Row(ByVal row As _760_325Row)
			Rows.Remove(row)
        End Sub
        
		''' <summary>
		''' Constraint checks run here: a duplicate five-part key or a missing Sys_NumDic makes
		''' Rows.Add throw.
		''' </summary>
		Public Sub Add_760_325Row(ByVal row as _760_325Row)
			Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Yields DataRow objects that can be cast to _760_325Row, since every row is created by
		''' NewRowFromBuilder.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Rows.GetEnumerator
		End Function
		
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_325Row(builder)
        End Function
        
        ''' <summary>
        ''' Row arrays that the table builds, such as the results of Select, are created with this
        ''' element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_325Row)
        End Function
        
        ''' <summary>
        ''' Returns Nothing when no row has this exact key; the argument order must match the order
        ''' of the columns in the constraint "Uqc760_325".
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String ,ChiavePadreCustom As String ,ChiaveCustom As String ,Sys_NumArc As String ,Sys_Identity As Int32) As _760_325Row
            Return CType(Rows.Find( new Object() { ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity } ),_760_325Row)
        End Function

    End Class
	
	''' <summary>
	''' Typed row; its properties pass the cell value and column name to the DataRowBase helpers.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_325Row
		Inherits DataRowBase
		
		Private dt760_325 As _760_325DataTable

        ''' <summary>
        ''' A row belongs to one table for its lifetime, so the typed table is cached once rather
        ''' than looked up on each property access.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_325 = CType(Table,_760_325DataTable)
        End Sub
        
        Public Property [FLAG]() As String
			Get
				Return GetFieldString(Me(dt760_325.FLAGColumn),dt760_325.FLAGColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.FLAGColumn),Value,dt760_325.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property [DatVar]() As String
			Get
				Return GetFieldString(Me(dt760_325.DatVarColumn),dt760_325.DatVarColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.DatVarColumn),Value,dt760_325.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property [OraVar]() As String
			Get
				Return GetFieldString(Me(dt760_325.OraVarColumn),dt760_325.OraVarColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.OraVarColumn),Value,dt760_325.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property [FlagEdit]() As String
			Get
				Return GetFieldString(Me(dt760_325.FlagEditColumn),dt760_325.FlagEditColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.FlagEditColumn),Value,dt760_325.FlagEditColumn.ColumnName)
			End Set
		End Property
		Public Property [ChiavePadreDic]() As String
			Get
				Return GetFieldString(Me(dt760_325.ChiavePadreDicColumn),dt760_325.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.ChiavePadreDicColumn),Value,dt760_325.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property [ChiavePadreCustom]() As String
			Get
				Return GetFieldString(Me(dt760_325.ChiavePadreCustomColumn),dt760_325.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.ChiavePadreCustomColumn),Value,dt760_325.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property [ChiaveCustom]() As String
			Get
				Return GetFieldString(Me(dt760_325.ChiaveCustomColumn),dt760_325.ChiaveCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.ChiaveCustomColumn),Value,dt760_325.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property [Calcolo]() As Int16
			Get
				Return GetFieldShort(Me(dt760_325.CalcoloColumn),dt760_325.CalcoloColumn.ColumnName)
			End Get
			Set(Value As Int16)
				SetField(Me(dt760_325.CalcoloColumn),Value,dt760_325.CalcoloColumn.ColumnName)
			End Set
		End Property
		Public Property [CodFis]() As String
			Get
				Return GetFieldString(Me(dt760_325.CodFisColumn),dt760_325.CodFisColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.CodFisColumn),Value,dt760_325.CodFisColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The parameterless getter passes False as the last helper argument; the overload below
		''' lets the caller choose that flag.
		''' </summary>
		Public Property [RendAttr]() As Int64
			Get
				Return GetFieldlong(Me(dt760_325.RendAttrColumn),dt760_325.RendAttrColumn.ColumnName,False)
			End Get
			Set(Value As Int64)
				SetField(Me(dt760_325.RendAttrColumn),Value,dt760_325.RendAttrColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [RendAttr](ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_325.RendAttrColumn),dt760_325.RendAttrColumn.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property [RendAttr_Ires]() As Int64
			Get
				Return GetFieldlong(Me(dt760_325.RendAttr_IresColumn),dt760_325.RendAttr_IresColumn.ColumnName,False)
			End Get
			Set(Value As Int64)
				SetField(Me(dt760_325.RendAttr_IresColumn),Value,dt760_325.RendAttr_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [RendAttr_Ires](ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_325.RendAttr_IresColumn),dt760_325.RendAttr_IresColumn.ColumnName,bolNegative)
			End Get
		End Property
		
		Public Property [Sys_NumArc]() As String
			Get
				Return GetFieldString(Me(dt760_325.Sys_NumArcColumn),dt760_325.Sys_NumArcColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_325.Sys_NumArcColumn),Value,dt760_325.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The setter can overwrite the auto-increment value; the new value must still keep the
		''' five-part key unique.
		''' </summary>
		Public Property [Sys_Identity]() As Int32
			Get
				Return GetFieldInt(Me(dt760_325.Sys_IdentityColumn),dt760_325.Sys_IdentityColumn.ColumnName)
			End Get
			Set(Value As Int32)
				SetField(Me(dt760_325.Sys_IdentityColumn),Value,dt760_325.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		Public Property [Sys_NumDic]() As Int32
			Get
				Return GetFieldInt(Me(dt760_325.Sys_NumDicColumn),dt760_325.Sys_NumDicColumn.ColumnName)
			End Get
			Set(Value As Int32)
				SetField(Me(dt760_325.Sys_NumDicColumn),Value,dt760_325.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

    End Class
	
End Class
