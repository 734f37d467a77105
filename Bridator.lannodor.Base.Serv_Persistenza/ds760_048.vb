' Defines a typed ADO.NET DataSet that holds one table named 760_048, with nested typed table and
' row classes. Built directly, the DataSet creates the table through InitClass. When deserialized,
' it rebuilds the table from an XML schema string and then binds its typed fields through
' InitVars. The table defines fifteen columns and a six-column primary key, and overrides row
' construction so every row it creates is a _760_048Row. Each row property reaches its cell
' through the row's cached table and its column fields, so those fields must be bound before any
' row property is used.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Imports System.Data
Imports System.Runtime.Serialization

''' <summary>
''' The Serializable attribute and the protected serialization constructor below let this typed
''' DataSet be rebuilt through the DataSet's ISerializable support.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds760_048
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the table named 760_048 in Tables. InitClass or InitVars sets it, and the
    ''' _760_048 property returns it. It is Nothing after deserializing a schema that lacks that
    ''' table.
    ''' </summary>
    Private dt760_048 As _760_048DataTable

    Public Sub New()

        ' InitClass creates the typed table with all its columns and its constraint, so a directly
        ' built instance is ready to use.
        Call Me.InitClass()

    End Sub
    'per serialization
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws if the XmlSchema entry is missing, so only a Nothing
        ' value reaches the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' Without a schema, the instance falls back to the default table built by InitClass, and
        ' the serialized data is read into that table.
        If Not strSchema Is Nothing Then
            ' This scratch DataSet only parses the schema. Its tables and columns reach this
            ' instance through the Merge below.
            Dim objDs As System.Data.DataSet = New System.Data.DataSet()

            objDs.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))


            ' If the schema has no table named 760_048, nothing typed is added here, and InitVars
            ' later sets dt760_048 to Nothing.
            If Not objDs.Tables("760_048") Is Nothing Then
                ' The typed table is added before the Merge so that the merged schema and data
                ' land in a _760_048DataTable rather than in a plain DataTable. This table is
                ' still empty; Merge with MissingSchemaAction.Add supplies bridator columns.
                Tables.Add(New _760_048DataTable(objDs.Tables("760_048")))
            End If

            ' The name and the constraint setting come from the serialized schema, not from the
            ' defaults that InitClass would set.
            Me.DataSetName = objDs.DataSetName
            Me.EnforceConstraints = objDs.EnforceConstraints
            ' Merge fills the typed table added above, because it has the same name.
            ' MissingSchemaAction.Add brings in any columns and constraints it lacks. Passing
            ' False for preserveChanges means incoming values win on conflict.
            Me.Merge(objDs, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because the columns it looks up by name exist only
            ' once Merge has added them.
            Call Me.InitVars()
        Else


            Call Me.InitClass()

        End If

        ' DataSet.GetSerializationData reads the serialized rows into the tables now present, so
        ' it must come after the schema is fully set up.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds dt760_048 to the current table named 760_048, then has that table rebind its own
    ''' column fields. Clone and the serialization constructor both depend on this.
    ''' </summary>
    Friend Sub InitVars()

        ' If a table named 760_048 exists but is not a _760_048DataTable, this cast throws
        ' InvalidCastException. If no such table exists, the field becomes Nothing and the
        ' table-level InitVars is skipped.
        dt760_048 = CType(Tables("760_048"), _760_048DataTable)
        If Not dt760_048 Is Nothing Then dt760_048.InitVars()

    End Sub

    ''' <summary>
    ''' Default setup for a new instance: it names the DataSet and adds one freshly built typed
    ''' table.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_048"

        ' With constraints enforced, the primary key and the non-null columns are checked whenever
        ' a row is added or changed.
        Me.EnforceConstraints = True

        dt760_048 = New _760_048DataTable
        Tables.Add(dt760_048)

    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections from being persisted as separate
    ''' properties. The schema already carries them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Subclasses do not match, and
    ''' the method returns Nothing when no table matches. For example, GetType(_760_048DataTable)
    ''' returns the typed table, but GetType(DataTableBase) matches nothing. With Option Strict Off,
    ''' the return is converted to DataTableBase at run time.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each dt As DataTable In Tables

            If (dt.GetType Is objtype) Then
                Return dt
            End If

        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field without searching Tables, so it is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_048() As _760_048DataTable
        Get
            Return dt760_048
        End Get
    End Property

    ''' <summary>
    ''' The clone's tables are not guaranteed to be the objects its own constructor created, so
    ''' InitVars rebinds dt760_048 and the column fields to the copied schema before the clone is
    ''' returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim objClone As ds760_048 = CType(MyBase.Clone(), ds760_048)

        objClone.InitVars()

        Return objClone

    End Function

#Region " Tabella [760_048] "

    ''' <summary>
    ''' Typed table for 760_048. It keeps one DataColumn field per column, exposes a typed indexer
    ''' and row helpers, and tells the DataTable to build _760_048Row instances.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _760_048DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full column set through InitClass. The Friend scope means instances are
        ''' normally created by ds760_048 or by Clone.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_048")
            Call Me.InitClass()

            ' The same five settings are repeated in the other constructor so that both
            ' construction paths give identically configured tables. A change to one must be
            ' copied to the other.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""

            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' This constructor takes only the name from the given table and creates no columns. Bridator
        ''' columns come from the Merge in the serialization constructor, and InitVars binds them
        ''' afterwards.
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
        ''' Columns are looked up by name. A name missing from the table leaves bridator field Nothing,
        ''' and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcSomme = MyBase.Columns("Somme")
            dcAli = MyBase.Columns("Ali")
            dcRiten = MyBase.Columns("Riten")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Column fields returned by the ...Column properties and used by every row accessor.
        ''' InitClass sets them when it creates the columns, and InitVars sets them by name lookup.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcSomme As DataColumn
        Private dcAli As DataColumn
        Private dcRiten As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the fifteen columns in a fixed order, then adds the primary key. Each column is
        ''' added to Columns right after it is configured.
        ''' </summary>
        Private Sub InitClass()

            ' 
            ' dcFLAG
            ' 
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits string length. For example, assigning "AB" to FLAG (maximum 1)
            ' throws ArgumentException.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' 
            ' dcDatVar
            ' 
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            ' 
            ' dcOraVar
            ' 
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' 
            ' dcFlagEdit
            ' 
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' 
            ' dcChiavePadreDic
            ' 
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is plain metadata for other code to read. ADO.NET itself
            ' ignores extended properties. Only the four Chiave columns carry it, although the
            ' primary key below spans six columns.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            ' 
            ' dcChiavePadreCustom
            ' 
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            ' 
            ' dcChiavePadreMov
            ' 
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreMov)
            ' 
            ' dcChiaveCustom
            ' 
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' 
            ' dcCalcolo
            ' 
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The numeric columns (Short and Decimal) get no MaxLength, because that setting
            ' applies only to strings.
            Me.Columns.Add(dcCalcolo)
            ' 
            ' dcSomme
            ' 
            dcSomme = New DataColumn("Somme", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSomme)
            ' 
            ' dcAli
            ' 
            dcAli = New DataColumn("Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAli)
            ' 
            ' dcRiten
            ' 
            dcRiten = New DataColumn("Riten", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiten)
            ' 
            ' dcSys_NumArc
            ' 
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' 
            ' dcSys_Identity
            ' 
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next value, starting at 1 and rising by 1. Three calls to
            ' NewRow on an empty table yield 1, 2 and 3, even when some of those rows are never
            ' added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' 
            ' dcSys_NumDic
            ' 
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic may not be null and has no default, so a row whose value is never set
            ' fails with NoNullAllowedException when it is added.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey requires. Primary key columns may not hold null. Sys_Identity is part of
            ' the key, so two rows whose other five key values match still differ, for example by
            ' identities 1 and 2.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_048", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return dcSomme
            End Get
        End Property

        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property

        Public ReadOnly Property RitenColumn() As DataColumn
            Get
                Return dcRiten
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
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position to the typed row. An index outside 0 to Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_048Row
            Get
                Return CType(Rows(index), _760_048Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone's columns are not guaranteed to be the ones its own constructor created, so
        ''' InitVars rebinds the column fields by name before the clone is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim objClone As _760_048DataTable = CType(MyBase.Clone(), _760_048DataTable)

            objClone.InitVars()

            Return objClone

        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' until Add_760_048Row is called, but its Sys_Identity value is already assigned.
        ''' </summary>
        Public Function New_760_048Row() As _760_048Row

            Return CType(Me.NewRow(), _760_048Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it deleted,
        ''' so no deletion is left for a later update to see.
        ''' </summary>
        Public Sub Remove_760_048Row(ByVal row As _760_048Row)

            Rows.Remove(row)

        End Sub


        ''' <summary>
        ''' This is where constraints are checked. A duplicate primary key throws
        ''' ConstraintException, and a null Sys_NumDic throws NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_048Row(ByVal row As _760_048Row)

            Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates Rows directly. Items come back as Object, but each one is a _760_048Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Rows.GetEnumerator()

        End Function

        ''' <summary>
        ''' The DataTable calls this for every new row. It must stay consistent with GetRowType,
        ''' which names the same class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_048Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_048Row)

        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order. For example, FindByKey("A1",
        ''' "B", "C1", "D", "001", 5) looks for the row with exactly those six values. The method
        ''' returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_048Row

            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_048Row)

        End Function

    End Class

#End Region

    ''' <summary>
    ''' Typed row for 760_048. Each property maps to one column and delegates the read or write to
    ''' helpers inherited from DataRowBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _760_048Row
        Inherits DataRowBase


        ''' <summary>
        ''' Cached typed table. The row accessors use it to reach the column fields.
        ''' </summary>
        Private dt760_048 As _760_048DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            ' Table is already set once MyBase.New returns, because the DataRowBuilder ties the
            ' row to the table that creates it.
            dt760_048 = CType(Table, _760_048DataTable)

        End Sub

        ''' <summary>
        ''' Every property follows this pattern. The getter passes the current cell and the column
        ''' name to a typed GetField helper. The setter passes the cell, the new value and the
        ''' column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.FLAGColumn), dt760_048.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.FLAGColumn), Value, dt760_048.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.DatVarColumn), dt760_048.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.DatVarColumn), Value, dt760_048.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.OraVarColumn), dt760_048.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.OraVarColumn), Value, dt760_048.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.FlagEditColumn), dt760_048.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.FlagEditColumn), Value, dt760_048.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.ChiavePadreDicColumn), dt760_048.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.ChiavePadreDicColumn), Value, dt760_048.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.ChiavePadreCustomColumn), dt760_048.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.ChiavePadreCustomColumn), Value, dt760_048.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.ChiavePadreMovColumn), dt760_048.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.ChiavePadreMovColumn), Value, dt760_048.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.ChiaveCustomColumn), dt760_048.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.ChiaveCustomColumn), Value, dt760_048.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter goes through GetFieldShort, matching the column's Short type.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_048.CalcoloColumn), dt760_048.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(dt760_048.CalcoloColumn), Value, dt760_048.CalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False for the negative flag, so it behaves like Somme(False).
        ''' </summary>
        Public Property Somme() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_048.SommeColumn), dt760_048.SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_048.SommeColumn), Value, dt760_048.SommeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload over the same Somme column. It passes bolNegative through to
        ''' GetFieldDec unchanged, and Ali and Riten have matching overloads.
        ''' </summary>
        Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As Decimal

            Get

                Return GetFieldDec(Me.Item(dt760_048.SommeColumn), dt760_048.SommeColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property Ali() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_048.AliColumn), dt760_048.AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_048.AliColumn), Value, dt760_048.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As Decimal

            Get

                Return GetFieldDec(Me.Item(dt760_048.AliColumn), dt760_048.AliColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property Riten() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_048.RitenColumn), dt760_048.RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_048.RitenColumn), Value, dt760_048.RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As Decimal

            Get

                Return GetFieldDec(Me.Item(dt760_048.RitenColumn), dt760_048.RitenColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt760_048.Sys_NumArcColumn), dt760_048.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_048.Sys_NumArcColumn), Value, dt760_048.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is part of the primary key, so setting a value already used by another row
        ''' with the same other key values throws ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_048.Sys_IdentityColumn), dt760_048.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_048.Sys_IdentityColumn), Value, dt760_048.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter uses GetFieldInt on the non-null Sys_NumDic column.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me.Item(dt760_048.Sys_NumDicColumn), dt760_048.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(dt760_048.Sys_NumDicColumn), Value, dt760_048.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
