' Defines a typed ADO.NET dataset that holds one table, "760_012", with twelve columns and a
' five-column primary key. Its rows expose each column as a typed property that reads and writes
' through the DataRowBase helpers. A new dataset builds the table and its columns in code. A
' deserialized one rebuilds them from the "XmlSchema" entry, merges that schema in, and then
' rebinds the cached column fields through InitVars. Clone on both the dataset and the table must
' end with InitVars, because every accessor goes through those cached fields rather than looking
' columns up by name.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Has two construction paths: the public constructor builds the schema in code, and the
''' serialization constructor rebuilds it from the stored schema text.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_012
    Inherits DataSetBase
#Region " Dichiarazioni tabelle del dataset "
	''' <summary>
	''' Typed handle to the single table, set by InitClass or InitVars and returned by the _760_012
	''' property; it is Nothing if no table named "760_012" is present.
	''' </summary>
	Private dt760_012 As _760_012DataTable
#End Region

#Region " Costruttore "
	''' <summary>
	''' Builds the full schema at once, so a new instance is ready for rows without loading any
	''' schema.
	''' </summary>
	Public Sub New()
		Call InitClass()
	End Sub 
#End Region

#Region "Costruttore per serializzazione "
	''' <summary>
	''' Rebuilds the dataset from serialized data, where the table shape comes from the stored
	''' schema string instead of from InitClass.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

		' GetValue throws if the info holds no "XmlSchema" entry, so a missing entry fails here
		' and never reaches the Else branch.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

		If (Not (strSchema) Is Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
			' The table is created through its copy constructor, which takes only the name and
			' adds no columns; the columns arrive with the Merge below.
			If Not (ds.Tables("760_012") Is Nothing) Then
				Me.Tables.Add(New _760_012DataTable(ds.Tables("760_012")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge with MissingSchemaAction.Add copies into the typed table the columns and key
			' that the schema holds and the empty table lacks; preserveChanges False lets the
			' incoming schema win.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must follow the Merge, since the columns that InitVars binds to fields exist only
			' after it.
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		' Runs after the schema is in place, so the serialized rows have columns to land in.
		Me.GetSerializationData(info, context)
	End Sub 
#End Region

#Region "InitVars"
	''' <summary>
	''' Rebinds the cached table field, and through it the column fields, to the objects actually
	''' present in Tables; it is needed after any path that does not go through InitClass.
	''' </summary>
	Friend Sub InitVars()
		Me.dt760_012 = CType(Me.Tables("760_012"), _760_012DataTable)
		If (Not (Me.dt760_012) Is Nothing) Then
			Me.dt760_012.InitVars()
		End If
	End Sub 
#End Region

#Region " Routine di inizializzazione "
	''' <summary>
	''' The table constructor runs its own InitClass, so the table arrives here with its columns and
	''' unique key already set.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_012"
		Me.EnforceConstraints = True

		dt760_012 = New _760_012DataTable()
		Me.Tables.Add(dt760_012)

	End Sub 
#End Region

#Region " Overrides tabelle del dataset "
	''' <summary>
	''' Returning False keeps the Tables and Relations collections from being serialized as
	''' properties; the shape is rebuilt by InitClass or from the schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function 

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function 

#End Region

#Region " Routine di ricerca dell'oggetto table della classe dataset "
	''' <summary>
	''' Compares exact runtime types, so a subclass of objtype does not match; it returns the first
	''' match in Tables order, or Nothing when none matches.
	''' </summary>
	Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim objTab As DataTable
		For Each objTab In Me.Tables
			If Object.Equals(objTab.GetType(), objtype) Then
				Return CType(objTab, DataTableBase)
			End If
		Next
		Return Nothing
	End Function 
#End Region

#Region " Table Properties "
	Public ReadOnly Property _760_012() As _760_012DataTable
		Get  
			Return Me.dt760_012
		End Get
	End Property
#End Region

#Region " Sovrascrittura Clone "
	''' <summary>
	''' The base Clone copies structure but not rows; InitVars makes the _760_012 property point to
	''' the table inside the clone rather than to any other instance.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim dsTmp As ds760_012 = CType(MyBase.Clone(), ds760_012)
		dsTmp.InitVars()
		Return CType(dsTmp, DataSet)
	End Function 
#End Region

#Region " Definizione tabella (_760_012_) "
    ''' <summary>
    ''' Typed table class whose column fields are filled either by InitClass or by InitVars,
    ''' depending on how the table was created.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_012DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Dichiarazione DataColumn della tabella public class "
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_ReddRic As DataColumn
        Private dcTR_CodFis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Costruttori "
        ''' <summary>
        ''' Used by the dataset's InitClass; builds all columns and the key, then sets the
        ''' DataTableBase properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_012")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used during deserialization; it copies only the source table's name and sets the same
        ''' base properties, leaving Columns empty until the dataset merges the schema.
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

#Region " InitVars "
        ''' <summary>
        ''' Looks each column up by name; a name missing from Columns leaves that field Nothing, and
        ''' its accessor then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcTR_ReddRic = Columns("TR_ReddRic")
            Me.dcTR_CodFis = Columns("TR_CodFis")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
#End Region

#Region " Init "
        Private Sub InitClass()
            ' MaxLength is enforced on assignment, so for example a 12-character value set on
            ' TR_CodFis, whose limit is 11, raises an ArgumentException.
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
            ' The "PK" extended property is only a marker for other code to read; the actual key
            ' is the UniqueConstraint at the end of this method, which covers two further columns.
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

            dcTR_ReddRic = New DataColumn("TR_ReddRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            Columns.Add(dcTR_ReddRic)

            dcTR_CodFis = New DataColumn("TR_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR_CodFis.MaxLength = 11

            Columns.Add(dcTR_CodFis)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3

            Columns.Add(dcSys_NumArc)

            ' Auto-increment starts at 1 and steps by 1, and each value is assigned when a row is
            ' created: three calls to New_760_012Row give 1, 2 and 3 even if some of those rows
            ' are never added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and does not allow nulls, so a row must get a value before
            ' Rows.Add or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False

            Columns.Add(dcSys_NumDic)

            ' The last argument True makes this constraint the table's PrimaryKey, with the five
            ' columns in this order; FindByKey depends on that order.
            Constraints.Add(New UniqueConstraint("Uqc760_012", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
#End Region

#Region " Column Properties "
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

        Public ReadOnly Property TR_ReddRicColumn() As DataColumn
            Get
                Return dcTR_ReddRic
            End Get
        End Property

        Public ReadOnly Property TR_CodFisColumn() As DataColumn
            Get
                Return dcTR_CodFis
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

#End Region

#Region " Column Count "
        ''' <summary>
        ''' Counts rows, not columns, and reads the current row collection on each call.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
#End Region

#Region " Item "
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row as a _760_012Row;
        ''' an index outside 0..Count-1 raises from the row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_012Row
            Get
                Return CType(Rows(index), _760_012Row)
            End Get
        End Property
#End Region

#Region " Clone "
        ''' <summary>
        ''' As with the dataset, the cloned table's column fields must be rebound, or its accessors
        ''' would not point to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_012DataTable = CType(MyBase.Clone(), _760_012DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

        '********* 
        '   Metodi New,Remove da tabella e GetEnumerator 
#Region " Metodi New, Remove e Add "
        ''' <summary>
        ''' Returns a detached row that already carries its next Sys_Identity value; it joins the
        ''' table only through Add_760_012Row.
        ''' </summary>
        Public Function New_760_012Row() As _760_012Row
            Return CType(NewRow(), _760_012Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves the table at once and is
        ''' not kept in a Deleted state.
        ''' </summary>
        Public Sub Remove_760_012Row(ByVal row As _760_012Row)
            Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding checks the primary key and the non-null columns, so a duplicate key or a null
        ''' Sys_NumDic throws here.
        ''' </summary>
        Public Sub Add_760_012Row(ByVal row As _760_012Row)
            Rows.Add(row)
        End Sub
#End Region

#Region " Implements "

        ''' <summary>
        ''' Yields plain DataRow references, so For Each callers cast each one to _760_012Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region

#Region " CreaRigaVuota "
        ''' <summary>
        ''' Makes every row the table creates a _760_012Row, which the casts in Item, New_760_012Row
        ''' and FindByKey rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_012Row(builder)
        End Function
#End Region

#Region " GetrowType"
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_012Row)
        End Function
#End Region

        '********** 
#Region " Ricerca chiave primaria della tabella eventuale "
        ''' <summary>
        ''' Arguments follow the primary-key order; for example FindByKey("A001", "X01", "Y01",
        ''' "001", 5) matches only a row with all five equal values, and it returns Nothing when
        ''' none exists.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_012Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_012Row) 
        End Function
#End Region
    End Class 
#End Region

#Region " Definizione Row (_760_012_Row ) "
    ''' <summary>
    ''' Typed row whose properties all pass the current value and the column name to the DataRowBase
    ''' helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_012Row
        Inherits DataRowBase

        Private dt760_012 As _760_012DataTable

        ''' <summary>
        ''' Called only from the table's NewRowFromBuilder, so Table is always a _760_012DataTable
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so each property reaches bridator column without a lookup by name.
            dt760_012 = CType(Table, _760_012DataTable)
        End Sub

        ' Routine di gestione property per tabelle non ereditate 

        Public Property FLAG() As String
            Get
                ' Passes the column name along with the raw value, so the base helper knows which
                ' column it is reading.
                Return GetFieldString(Me(dt760_012.FLAGColumn), dt760_012.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.FLAGColumn), Value, dt760_012.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_012.DatVarColumn), dt760_012.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.DatVarColumn), Value, dt760_012.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_012.OraVarColumn), dt760_012.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.OraVarColumn), Value, dt760_012.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_012.FlagEditColumn), dt760_012.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.FlagEditColumn), Value, dt760_012.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_012.ChiavePadreDicColumn), dt760_012.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.ChiavePadreDicColumn), Value, dt760_012.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_012.ChiavePadreCustomColumn), dt760_012.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.ChiavePadreCustomColumn), Value, dt760_012.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_012.ChiaveCustomColumn), dt760_012.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.ChiaveCustomColumn), Value, dt760_012.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property TR_ReddRic() As Long
            Get
                ' The parameterless form always passes False as the final flag to GetFieldlong.
                Return GetFieldlong(Me(dt760_012.TR_ReddRicColumn), dt760_012.TR_ReddRicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_012.TR_ReddRicColumn), Value, dt760_012.TR_ReddRicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that forwards the caller's flag to GetFieldlong; writes go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property TR_ReddRic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_012.TR_ReddRicColumn), dt760_012.TR_ReddRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_012.TR_CodFisColumn), dt760_012.TR_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.TR_CodFisColumn), Value, dt760_012.TR_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_012.Sys_NumArcColumn), dt760_012.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_012.Sys_NumArcColumn), Value, dt760_012.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally assigned by auto-increment; setting it by hand can collide with
        ''' the primary key on add.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_012.Sys_IdentityColumn), dt760_012.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_012.Sys_IdentityColumn), Value, dt760_012.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_012.Sys_NumDicColumn), dt760_012.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writes go through SetField with the column name, like every other setter in this
                ' row.
                SetField(Me(dt760_012.Sys_NumDicColumn), Value, dt760_012.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class 
#End Region

End Class 
