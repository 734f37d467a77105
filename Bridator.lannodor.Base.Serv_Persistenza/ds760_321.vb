' Defines a typed DataSet with one table of sixteen columns, plus a typed row class whose
' properties send every read and write through base-class helpers. A new instance builds the table
' and its columns in code. A deserialized instance instead reads the table layout from a
' serialized XML schema and merges it in. Only after that does it bind the cached column fields
' and load the serialized rows. The dataset, the table and each row each cache a reference to the
' object below them, so every path that creates or copies a table must end with InitVars. Rows are
' identified by a five-column primary key, which FindByKey searches.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed dataset holding one table, "760_321". It can be rebuilt from a serialized XML schema
''' followed by bridator row data.
''' </summary>
<System.Serializable(),
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_321
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Class Member Declarations "
    ''' <summary>
    ''' Cached reference to the single table, returned by the _760_321 property. After
    ''' deserialization it is Nothing if the serialized schema had no table of that name.
    ''' </summary>
    Private dt760_321 As _760_321DataTable
#End Region

#Region " Costruttori "
    ''' <summary>
    ''' Builds the whole schema in code through InitClass, so a fresh instance is ready to take rows
    ''' at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ' New per la serializzazione
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The "XmlSchema" entry holds the layout as an XSD string. When it is Nothing, the layout
        ' is rebuilt from code in the Else branch instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then

            Dim ds As DataSet = New DataSet
            ' Only the schema is read into this temporary DataSet, so it carries tables, columns
            ' and constraints but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("760_321") Is Nothing) Then
                ' The wrapping constructor copies only the table name and adds no columns. The
                ' typed table stays empty of columns until the Merge below supplies them.
                Me.Tables.Add(New _760_321DataTable(ds.Tables("760_321")))
            End If

            ' Name and constraint enforcement come from the serialized schema, not from the values
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge matches tables by name, and MissingSchemaAction.Add copies the missing columns
            ' and constraints into the typed table. This must run before InitVars, because the
            ' cached column fields can only bind to columns that already exist.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()

        Else
            InitClass()
        End If

        ' Loads the serialized row data into the tables prepared above. It runs last so that every
        ' column the rows refer to is already in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through the table's own InitVars, every cached column
    ''' field. It is called after deserialization and after Clone, whenever the Tables collection
    ''' was filled by something other than InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt760_321 = CType(Tables("760_321"), _760_321DataTable)
        If Not (dt760_321 Is Nothing) Then
            dt760_321.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the dataset from code: it sets the name, turns on constraint checking and adds a new
    ''' typed table. The table's own InitClass has already created its columns and key.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_321"
        ' With constraints enforced, the five-column unique key and the non-null columns are
        ' checked on each row change rather than only at the end.
        EnforceConstraints = True

        dt760_321 = New _760_321DataTable()
        Tables.Add(dt760_321)
    End Sub

    ''' <summary>
    ''' Stops the framework from persisting the Tables collection as a property. The table is
    ''' recreated by InitClass, or from the XmlSchema entry, instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. This dataset defines no
    ''' relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' objtype must be a DataTableBase-derived type, because the match is cast to it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim ElementoTabella As DataTable
        For Each ElementoTabella In Me.Tables
            ' Compares Type objects for equality, so a table of a subclass of objtype does not
            ' match.
            If Equals(ElementoTabella.GetType(), objtype) Then
                Return CType(ElementoTabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Proprietà "
    Public ReadOnly Property _760_321() As _760_321DataTable
        Get
            Return dt760_321
        End Get
    End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then points the
    ''' cached field at the clone's own table instead of a stale one.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_321 = CType(MyBase.Clone(), ds760_321)
        cln.InitVars()

        Return cln
    End Function
#End Region
    ''' <summary>
    ''' Typed table that owns the sixteen column definitions, the five-column primary key and the
    ''' typed row factory.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_321DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Class Member Declarations "
        ''' <summary>
        ''' Each field caches one DataColumn so that row properties avoid lookups by name. All of
        ''' them are bound either by InitClass or by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcNR_Anno As DataColumn
        Private dcNR_ImpEstLim As DataColumn
        Private dcNR_CapImpNetta As DataColumn
        Private dcNR_CreUtil As DataColumn
        Private dcNR_InsGenerato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Costruttori "
        ''' <summary>
        ''' Constructor used for a table built from code. Its property assignments after InitClass
        ''' match the other constructor's, so a change to one must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_321")
            InitClass()

            'STANDARD: nome del DB 
            Me.NomeDatabase = "TELROTRO-2023"

            'STANDARD: anno di riferimento per i database di tipo unico
            Me.YearForDbUnico = "2023"


            Me.Schema = ""

            'campo che può essere passato così da un file dal programmatore per ordinare
            'l'aggiornamento in avvio dell'applicazione.
            '0 non fà husllal, non gli interessa
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Constructor used only during deserialization. It takes just the table name from the
        ''' schema's table and creates no columns; those arrive through the dataset's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'STANDARD: nome del DB 
            Me.NomeDatabase = "TELROTRO-2023"

            'STANDARD: anno di riferimento per i database di tipo unico
            Me.YearForDbUnico = "2023"


            Me.Schema = ""

            'campo che può essere passato così da un file dal programmatore per ordinare
            'l'aggiornamento in avvio dell'applicazione.
            '0 non fà husllal, non gli interessa
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds every cached column field by name. The DataColumnCollection indexer returns
        ''' Nothing for a missing name, so a schema without one of these columns leaves that field
        ''' Nothing, and the matching row property then fails.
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
            dcNR_Anno = Columns("NR_Anno")
            dcNR_ImpEstLim = Columns("NR_ImpEstLim")
            dcNR_CapImpNetta = Columns("NR_CapImpNetta")
            dcNR_CreUtil = Columns("NR_CreUtil")
            dcNR_InsGenerato = Columns("NR_InsGenerato")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the sixteen columns in a fixed order and then the unique key over five of them.
        ''' The unique key must come last, because it refers to columns already added.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked on assignment: storing "AB" in FLAG, which has MaxLength 1,
            ' throws an ArgumentException instead of truncating.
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
            ' "PK" is only an extended-property marker read elsewhere and is not itself a
            ' constraint. Sys_NumArc and Sys_Identity belong to the key below but carry no such
            ' marker.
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
            ' Int16 column, so Calcolo values outside the range -32768 to 32767 cannot be stored.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcNR_Anno = New DataColumn("NR_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNR_Anno.MaxLength = 4
            Columns.Add(dcNR_Anno)
            ' The three NR_ amount columns are Int64 with no MaxLength. Their row properties read
            ' them through GetFieldlong with an extra flag.
            dcNR_ImpEstLim = New DataColumn("NR_ImpEstLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNR_ImpEstLim)
            dcNR_CapImpNetta = New DataColumn("NR_CapImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNR_CapImpNetta)
            dcNR_CreUtil = New DataColumn("NR_CreUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNR_CreUtil)
            dcNR_InsGenerato = New DataColumn("NR_InsGenerato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNR_InsGenerato.MaxLength = 1
            Columns.Add(dcNR_InsGenerato)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment starts at 1 and steps by 1, so the first three rows created by NewRow
            ' get 1, 2 and 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not auto-increment, so a caller must set it
            ' before the row is added, or the add fails the non-null check.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this the table's primary key, which is what Rows.Find in
            ' FindByKey searches. Primary-key columns also reject null values, so all five key
            ' values must be set before a row is added.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_321", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region " Proprietà di colonna "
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

        Public ReadOnly Property NR_AnnoColumn() As DataColumn
            Get
                Return dcNR_Anno
            End Get
        End Property

        Public ReadOnly Property NR_ImpEstLimColumn() As DataColumn
            Get
                Return dcNR_ImpEstLim
            End Get
        End Property

        Public ReadOnly Property NR_CapImpNettaColumn() As DataColumn
            Get
                Return dcNR_CapImpNetta
            End Get
        End Property

        Public ReadOnly Property NR_CreUtilColumn() As DataColumn
            Get
                Return dcNR_CreUtil
            End Get
        End Property

        Public ReadOnly Property NR_InsGeneratoColumn() As DataColumn
            Get
                Return dcNR_InsGenerato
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

#Region " Proprietà "
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_321Row
            Get
                Return CType(Rows(index), _760_321Row)
            End Get
        End Property
#End Region

#Region " Clone "
        ''' <summary>
        ''' Copies the columns and constraints without any rows. InitVars then binds the copy's
        ''' cached fields to its own columns rather than the original's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_321DataTable = CType(MyBase.Clone(), _760_321DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region " New row "
        ''' <summary>
        ''' Returns a row that is detached from the table until it is passed to Add_760_321Row. Its
        ''' Sys_Identity value is already assigned at this point.
        ''' </summary>
        Public Function New_760_321Row() As _760_321Row
            Return CType(NewRow(), _760_321Row)
        End Function
#End Region

#Region " Remove row "
        ''' <summary>
        ''' Rows.Remove drops the row from the collection at once, so no deleted state is kept for a
        ''' later update. To record a deletion, call Delete on the row instead.
        ''' </summary>
        Public Sub Remove_760_321Row(ByVal row As _760_321Row)
            Rows.Remove(row)
        End Sub
#End Region

#Region " Add row "
        ''' <summary>
        ''' Adding checks MaxLength, the non-null columns and the five-column unique key. A
        ''' duplicate key throws a ConstraintException.
        ''' </summary>
        Public Sub Add_760_321Row(ByVal row As _760_321Row)
            Rows.Add(row)
        End Sub
#End Region

#Region " IEnumerable "
        ''' <summary>
        ''' Yields the rows as DataRow objects, which can be cast to _760_321Row because of
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
#End Region

#Region " New row from builder "
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_321Row(builder)
        End Function
#End Region

#Region " Row type "
        ''' <summary>
        ''' Reports the typed row class to the framework, which uses it when it builds arrays of
        ''' rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_321Row)
        End Function
#End Region

#Region " FindBy "
        ''' <summary>
        ''' Values must be given in key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. Returns Nothing when no row matches all five.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_321Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_321Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the base class helpers,
    ''' passing the column name along.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_321Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Class Member Declarations "
        ''' <summary>
        ''' Owning typed table, used by every property to reach its cached DataColumn.
        ''' </summary>
        Private dt760_321 As _760_321DataTable
#End Region

#Region " Costruttori "
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Caches the owning table so each property can reach bridator column. Rows always come
            ' from NewRowFromBuilder, so Table is always the typed table here.
            dt760_321 = CType(Table, _760_321DataTable)

        End Sub

#End Region

#Region " Proprietà "
        ''' <summary>
        ''' Each property reads the raw value through the row indexer and hands it, along with the
        ''' column name, to a typed base-class helper. Writes go through SetField the same way, so
        ''' checks on MaxLength and keys still apply.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_321.FLAGColumn), dt760_321.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.FLAGColumn), Value, dt760_321.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_321.DatVarColumn), dt760_321.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.DatVarColumn), Value, dt760_321.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_321.OraVarColumn), dt760_321.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.OraVarColumn), Value, dt760_321.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_321.FlagEditColumn), dt760_321.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.FlagEditColumn), Value, dt760_321.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_321.ChiavePadreDicColumn), dt760_321.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.ChiavePadreDicColumn), Value, dt760_321.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_321.ChiavePadreCustomColumn), dt760_321.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.ChiavePadreCustomColumn), Value, dt760_321.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_321.ChiaveCustomColumn), dt760_321.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.ChiaveCustomColumn), Value, dt760_321.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_321.CalcoloColumn), dt760_321.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_321.CalcoloColumn), Value, dt760_321.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property NR_Anno() As String
            Get
                Return GetFieldString(Me(dt760_321.NR_AnnoColumn), dt760_321.NR_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.NR_AnnoColumn), Value, dt760_321.NR_AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property NR_ImpEstLim() As Int64
            Get
                ' The parameterless read passes False. Use the overload below to pass True to
                ' GetFieldlong.
                Return GetFieldlong(Me(dt760_321.NR_ImpEstLimColumn), dt760_321.NR_ImpEstLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_321.NR_ImpEstLimColumn), Value, dt760_321.NR_ImpEstLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that reads NR_ImpEstLim with the caller's bolNegative flag passed straight to
        ''' GetFieldlong. It has no setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property NR_ImpEstLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_321.NR_ImpEstLimColumn), dt760_321.NR_ImpEstLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NR_CapImpNetta() As Int64
            Get
                Return GetFieldlong(Me(dt760_321.NR_CapImpNettaColumn), dt760_321.NR_CapImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_321.NR_CapImpNettaColumn), Value, dt760_321.NR_CapImpNettaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern as NR_ImpEstLim, for NR_CapImpNetta.
        ''' </summary>
        Public ReadOnly Property NR_CapImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_321.NR_CapImpNettaColumn), dt760_321.NR_CapImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NR_CreUtil() As Int64
            Get
                Return GetFieldlong(Me(dt760_321.NR_CreUtilColumn), dt760_321.NR_CreUtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_321.NR_CreUtilColumn), Value, dt760_321.NR_CreUtilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern as NR_ImpEstLim, for NR_CreUtil.
        ''' </summary>
        Public ReadOnly Property NR_CreUtil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_321.NR_CreUtilColumn), dt760_321.NR_CreUtilColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NR_InsGenerato() As String
            Get
                Return GetFieldString(Me(dt760_321.NR_InsGeneratoColumn), dt760_321.NR_InsGeneratoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.NR_InsGeneratoColumn), Value, dt760_321.NR_InsGeneratoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_321.Sys_NumArcColumn), dt760_321.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_321.Sys_NumArcColumn), Value, dt760_321.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_321.Sys_IdentityColumn), dt760_321.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing Sys_Identity replaces the auto-increment value. Because the column is
                ' part of the primary key, reusing another row's number together with the same
                ' other four key values raises a constraint error.
                SetField(Me(dt760_321.Sys_IdentityColumn), Value, dt760_321.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_321.Sys_NumDicColumn), dt760_321.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_NumDic is a required column, so this setter is the only thing that gives a
                ' new row its value before it is added.
                SetField(Me(dt760_321.Sys_NumDicColumn), Value, dt760_321.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
