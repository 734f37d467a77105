' Defines a typed DataSet with one table named 760_157, whose rows expose fourteen typed
' properties, one per column. The dataset caches its table in a field, and the table caches each
' DataColumn in a field. Both caches are refreshed by the InitVars methods, so they must run
' whenever the Tables or Columns collections are rebuilt, as in Clone and in the deserialization
' constructor. NewRow yields the typed row class through NewRowFromBuilder. Each row caches its
' owning table to reach the column objects. A primary-key unique constraint over ChiavePadre,
' ChiaveCustom and Sys_NumArc is what lets FindByKey use Rows.Find.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code, including the nested table
''' and row classes.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_157
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " DataTables "
    ''' <summary>
    ''' Cached typed table, returned by the _760_157 property; it stays Nothing when a deserialized
    ''' schema has no table named 760_157.
    ''' </summary>
    Private dt760_157 As _760_157DataTable
#End Region

#Region " Constructors "
    Public Sub New()
        ' Builds the schema from scratch, with the columns and constraint defined in the table's
        ' InitClass.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema travels as XML text under the "XmlSchema" key; when it is present, the tables
        ' are rebuilt from it rather than from InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is created through its DataTable overload, which copies only the name, so
            ' it starts with no columns; the Merge below supplies them from the schema.
            If Not (ds.Tables("760_157") Is Nothing) Then Tables.Add(New _760_157DataTable(ds.Tables("760_157")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' The source dataset was filled only by ReadXmlSchema, so this merge carries schema,
            ' not rows; MissingSchemaAction.Add adds every column the empty typed table lacks.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns now exist only because of the Merge, so the cached fields can be bound
            ' only after it.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches, after the tables are in place.
        GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the typed table field and then bridator column fields. Call it after any step that
    ''' replaces the tables or columns.
    ''' </summary>
    Friend Sub InitVars()
        ' The table is found by name; if absent, the cast gives Nothing and the column rebinding
        ' is skipped, while a table of that name of another type would make the cast throw
        ' InvalidCastException.
        dt760_157 = CType(Tables("760_157"), _760_157DataTable)
        If Not (dt760_157 Is Nothing) Then dt760_157.InitVars()
    End Sub


    Private Sub InitClass()
        DataSetName = "ds760_157"
        ' With constraints enforced, a row that breaks the unique key is rejected when it is
        ' added, not later.
        EnforceConstraints = True
        dt760_157 = New _760_157DataTable()
        Tables.Add(dt760_157)
    End Sub

    ''' <summary>
    ''' The class itself rebuilds bridator tables, so they are not serialized as separate properties.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise left out of separate serialization; this class defines none.
        Return False
    End Function

#End Region

#Region " CustomMethods "
    ''' <summary>
    ''' Finds the first table whose runtime type is exactly objtype and returns Nothing if there is
    ''' none.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables()
            ' Matching compares Type objects, so a subclass of objtype does not match; a matched
            ' table that does not derive from DataTableBase makes the cast throw.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Properties "
    ''' <summary>
    ''' Returns the cached field, not a lookup, so it is correct only after InitVars or InitClass
    ''' has set it.
    ''' </summary>
    Public ReadOnly Property _760_157() As _760_157DataTable
        Get
            Return dt760_157
        End Get
    End Property
#End Region


#Region " ShadowMethods "

    ''' <summary>
    ''' The clone holds bridator own table objects, so the cached field is re-read from Tables; otherwise
    ''' it would keep pointing at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies schema only, not rows, and returns an instance of this same runtime
        ' type, so the cast succeeds.
        Dim cln As ds760_157 = CType(MyBase.Clone, ds760_157)
        cln.InitVars()
        Return cln
    End Function

#End Region




#Region " DataTables Definitions "

    ''' <summary>
    ''' Typed table; a For Each over it yields DataRow objects that can be cast to _760_157Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_157DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Cached column objects, bound by InitClass when the table is built or by InitVars after
        ''' the columns are replaced; the row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_OP As DataColumn
        Private dcOP21Opzione As DataColumn
        Private dcOP21PossDoc As DataColumn
        Private dcOP21Comunicazione As DataColumn
        Private dcOP21IdRuling As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Constructors "
        ''' <summary>
        ''' Builds the columns first and then sets five base-class values; the DataTable overload
        ''' below sets the same five values but builds no columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_157")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the source's name is taken; columns must arrive afterwards, as the dataset's
            ' deserialization constructor does with Merge, followed by InitVars.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Looks columns up by name. A missing column leaves bridator field Nothing, and the row
        ''' properties for that column then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            ' Each trailing number in parentheses equals the MaxLength that InitClass gives that
            ' column.
            dcChiavePadre = Columns("ChiavePadre") '(4)
            dcChiaveCustom = Columns("ChiaveCustom") '(3)
            dcCalc_OP = Columns("Calc_OP")
            dcOP21Opzione = Columns("OP21Opzione") '(1)
            dcOP21PossDoc = Columns("OP21PossDoc") '(1)
            dcOP21Comunicazione = Columns("OP21Comunicazione")  '(1)
            dcOP21IdRuling = Columns("OP21IdRuling")  '(14) - ID RULING
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()

            ' MaxLength is enforced on assignment: for FLAG a value of 2 characters throws
            ' ArgumentException; for DatVar, with MaxLength 6, a 7-character value is rejected the
            ' same way.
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

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set on only these two columns, while the unique key
            ' below also includes Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Int16 column, so Calc_OP holds values from -32768 to 32767.
            dcCalc_OP = New DataColumn("Calc_OP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_OP)

            dcOP21Opzione = New DataColumn("OP21Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element) '(1)
            dcOP21Opzione.MaxLength = 1
            Columns.Add(dcOP21Opzione)

            dcOP21PossDoc = New DataColumn("OP21PossDoc", GetType(System.String), Nothing, System.Data.MappingType.Element) '(1)
            dcOP21PossDoc.MaxLength = 1
            Columns.Add(dcOP21PossDoc)

            dcOP21Comunicazione = New DataColumn("OP21Comunicazione", GetType(System.String), Nothing, System.Data.MappingType.Element) '(1)
            dcOP21Comunicazione.MaxLength = 1
            Columns.Add(dcOP21Comunicazione)

            dcOP21IdRuling = New DataColumn("OP21IdRuling", GetType(System.String), Nothing, System.Data.MappingType.Element) '(14)
            dcOP21IdRuling.MaxLength = 14
            Columns.Add(dcOP21IdRuling)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Auto-incremented from seed 1 by step 1, so rows added without a value get 1, 2, 3 in
            ' order; an explicit value can still be assigned through the setter.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so a row added without Sys_NumDic set is rejected with
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' Passing True makes these three columns the table's primary key, which also makes
            ' them non-nullable. Adding a second row whose ChiavePadre, ChiaveCustom and
            ' Sys_NumArc all equal those of an existing row throws ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc760_157", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

#Region " Columns Properties "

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
        Public ReadOnly Property Calc_OPColumn() As DataColumn
            Get
                Return dcCalc_OP
            End Get
        End Property
        Public ReadOnly Property OP21OpzioneColumn() As DataColumn
            Get
                Return dcOP21Opzione
            End Get
        End Property
        Public ReadOnly Property OP21PossDocColumn() As DataColumn
            Get
                Return dcOP21PossDoc
            End Get
        End Property
        Public ReadOnly Property OP21ComunicazioneColumn() As DataColumn
            Get
                Return dcOP21Comunicazione
            End Get
        End Property
        Public ReadOnly Property OP21IdRulingColumn() As DataColumn
            Get
                Return dcOP21IdRuling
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

#Region " Properties "
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_157Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the Rows
                ' collection.
                Return CType(Rows(index), _760_157Row)
            End Get
        End Property
#End Region

#Region " ShadowMethods "

        ''' <summary>
        ''' The clone has bridator own DataColumn objects, and InitVars rebinds the cached column fields
        ''' to them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_157DataTable = CType(MyBase.Clone, _760_157DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_157Row() As _760_157Row
            ' The cast holds because NewRowFromBuilder builds _760_157Row; the new row is detached
            ' until Add_760_157Row is called.
            Return CType(NewRow, _760_157Row)
        End Function


        Public Sub Remove_760_157Row(ByVal row As _760_157Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion
            ' stays tracked for a later update.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_157Row(ByVal row As _760_157Row)
            ' Adding runs the null, length and unique-key checks; a row created by another table
            ' throws ArgumentException.
            Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, so changing Rows during a For Each makes the
            ' enumerator throw.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, which is how NewRow and loaded rows come out
            ' as _760_157Row.
            Return New _760_157Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class it builds, matching NewRowFromBuilder.
            Return GetType(_760_157Row)
        End Function

#End Region

#Region " PrimaryKey"
        ''' <summary>
        ''' Arguments go in the primary-key order set by the unique constraint; the result is
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_157Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_157Row)
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write fields through the owning table's cached column
    ''' objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_157Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Columns "
        ''' <summary>
        ''' Owning table, read once in the constructor; it is the only route to the column objects
        ''' in every property.
        ''' </summary>
        Private dt760_157 As _760_157DataTable
#End Region

#Region " Constructors "
        ''' <summary>
        ''' The owning table is cached once so that every property can reach bridator column objects.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_157 = CType(Me.Table, _760_157DataTable)
        End Sub

#End Region

#Region " GettersSetters "
        ''' <summary>
        ''' Each getter passes the current value and column name to the base helper for that type;
        ''' each setter passes the new value and column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_157.FLAGColumn), dt760_157.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.FLAGColumn), Value, dt760_157.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_157.DatVarColumn), dt760_157.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.DatVarColumn), Value, dt760_157.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_157.OraVarColumn), dt760_157.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.OraVarColumn), Value, dt760_157.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_157.FlagEditColumn), dt760_157.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.FlagEditColumn), Value, dt760_157.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_157.ChiavePadreColumn), dt760_157.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.ChiavePadreColumn), Value, dt760_157.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_157.ChiaveCustomColumn), dt760_157.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.ChiaveCustomColumn), Value, dt760_157.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Uses the Short helpers to match the Int16 column.
        ''' </summary>
        Public Property Calc_OP() As Short
            Get
                Return GetFieldShort(Me(dt760_157.Calc_OPColumn), dt760_157.Calc_OPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_157.Calc_OPColumn), Value, dt760_157.Calc_OPColumn.ColumnName)
            End Set
        End Property
        Public Property OP21Opzione() As String
            Get
                Return GetFieldString(Me(dt760_157.OP21OpzioneColumn), dt760_157.OP21OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.OP21OpzioneColumn), Value, dt760_157.OP21OpzioneColumn.ColumnName)
            End Set
        End Property
        Public Property OP21PossDoc() As String
            Get
                Return GetFieldString(Me(dt760_157.OP21PossDocColumn), dt760_157.OP21PossDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.OP21PossDocColumn), Value, dt760_157.OP21PossDocColumn.ColumnName)
            End Set
        End Property
        Public Property OP21Comunicazione() As String
            Get
                Return GetFieldString(Me(dt760_157.OP21ComunicazioneColumn), dt760_157.OP21ComunicazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.OP21ComunicazioneColumn), Value, dt760_157.OP21ComunicazioneColumn.ColumnName)
            End Set
        End Property
        Public Property OP21IdRuling() As String
            Get
                Return GetFieldString(Me(dt760_157.OP21IdRulingColumn), dt760_157.OP21IdRulingColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.OP21IdRulingColumn), Value, dt760_157.OP21IdRulingColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_157.Sys_NumArcColumn), dt760_157.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_157.Sys_NumArcColumn), Value, dt760_157.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading a value from a row marked Deleted throws DeletedRowInaccessibleException, as
        ''' with every property here.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_157.Sys_IdentityColumn), dt760_157.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Assigning overrides the auto-increment value; the unique key does not include
                ' this column, so duplicates are not rejected.
                Me.SetField(Me(dt760_157.Sys_IdentityColumn), Value, dt760_157.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_157.Sys_NumDicColumn), dt760_157.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_157.Sys_NumDicColumn), Value, dt760_157.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class


#End Region

End Class
