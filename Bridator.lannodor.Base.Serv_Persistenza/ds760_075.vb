' Defines a typed DataSet that holds one table, keyed by letter file name plus process and user
' numbers, together with its typed table and row classes. The parameterless constructor builds the
' table and its columns through InitClass. The serialization constructor instead reads an XML
' schema, adds an empty table shell, merges the schema into it and then binds the cached column
' fields through InitVars. Row properties reach their values through the column objects cached on
' the owning table, so those fields must be bound before any row is read or written.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_Defbase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough() _
> Public Class ds760_075
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Tables "

    ''' <summary>
    ''' Cached reference to the single table, returned by the _760_075 property. It is set by
    ''' InitClass or InitVars and must be rebound whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt760_075 As _760_075DataTable

#End Region ' Tables

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub

    ''' <summary>
    ''' When the "XmlSchema" entry is present, the structure comes from that schema; otherwise the
    ''' default structure is built as in the parameterless constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The table is created through the constructor that takes an existing table, which
            ' copies only the name and creates no columns. The Merge below supplies them, since
            ' MissingSchemaAction.Add adds every column the target lacks.
            If Not ds.Tables("760_075") Is Nothing Then Tables.Add(New _760_075DataTable(ds.Tables("760_075")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            ' InitVars must run after this merge, because before it the columns it looks up by
            ' name do not exist yet.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

#End Region ' Constructors

#Region "Inizializzazioni"

    ''' <summary>
    ''' Looks the table up by the name "760_075", then rebinds the field and the table's column
    ''' fields. When no such table exists, the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_075 = CType(Tables("760_075"), _760_075DataTable)
        If Not dt760_075 Is Nothing Then dt760_075.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the table with its columns and key constraint through the table's own InitClass.
    ''' Constraint checking is switched on, so Add_760_075Row rejects duplicate keys.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_075"
        EnforceConstraints = True

        Me.dt760_075 = New _760_075DataTable()
        Tables.Add(dt760_075)
    End Sub

#End Region 'Inizializzazione

#Region "Serializzazione"

    ''' <summary>
    ''' Returning False for both Tables and Relations marks these collections as not to be
    ''' serialized as properties, leaving the structure to travel in the schema that the
    ''' serialization constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region 'Serializzazione

#Region "Function"

    ''' <summary>
    ''' Finds the first table whose runtime type equals objtype exactly; a subclass of objtype does
    ''' not match. Example: GetType(_760_075DataTable) returns this DataSet's only table, and any
    ''' other type gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim table As DataTable

        For Each table In Tables
            If table.GetType.Equals(objtype) Then
                Return CType(table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        GetTabellaByType = Nothing
    End Function

#End Region 'Function

#Region " Tables Property "

    ''' <summary>
    ''' Can be Nothing after deserialization when the schema held no table named "760_075".
    ''' </summary>
    Public ReadOnly Property _760_075() As _760_075DataTable
        Get
            Return dt760_075
        End Get
    End Property

#End Region ' Tables Property

#Region " Clone Dataset "

    Public Overrides Function Clone() As DataSet
        ' The clone holds bridator own table object, so the cached field must be rebound or it would
        ' still point at this instance's table.
        Dim cln As ds760_075 = CType(MyBase.Clone, ds760_075)
        cln.InitVars()
        Return cln
    End Function

#End Region ' Clone Dataset

#Region " Table "

    ''' <summary>
    ''' Typed table with six columns. The parameterless constructor builds the columns, while the
    ''' constructor taking a DataTable leaves them to be added later and bound by InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_075DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields cached by InitClass or InitVars and read by the row properties on every
        ''' get and set.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcNomeFileLettera As DataColumn
        Private dcDescrizioneLettera As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#Region " Costructors "

        Friend Sub New()
            MyBase.New("760_075")
            InitClass()
            ' Both constructors assign the same five base-class settings, so a table rebuilt from
            ' serialization carries the same values as a new one.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region ' Costructors

#Region " Private InitClass, InitVars "

        ''' <summary>
        ''' Rebinds each field by column name. A name missing from Columns leaves that field
        ''' Nothing, and a row property using it would then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcNomeFileLettera = MyBase.Columns("NomeFileLettera")
            dcDescrizioneLettera = MyBase.Columns("DescrizioneLettera")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 1 makes assigning a longer string raise an ArgumentException; the two
            ' 50-character columns below behave the same way.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcNomeFileLettera = New DataColumn("NomeFileLettera", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeFileLettera.MaxLength = 50
            ' "PK" is stored only as an extended property on the column. The table's actual key is
            ' the constraint added at the end of InitClass, which includes NomeFileLettera but not
            ' DescrizioneLettera.
            dcNomeFileLettera.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNomeFileLettera)

            dcDescrizioneLettera = New DataColumn("DescrizioneLettera", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneLettera.MaxLength = 50
            dcDescrizioneLettera.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDescrizioneLettera)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Values come from seed 1 and step 1, so the first three rows added to the table hold
            ' 1, 2 and 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' Passing True makes these three columns the primary key, which also makes them
            ' non-nullable; FindByKey relies on this key and bridator column order.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_075", New DataColumn() {dcNomeFileLettera, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

#End Region ' Private InitClass, InitVars

#Region " Columns Property "

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property NomeFileLetteraColumn() As DataColumn
            Get
                Return dcNomeFileLettera
            End Get
        End Property

        Public ReadOnly Property DescrizioneLetteraColumn() As DataColumn
            Get
                Return dcDescrizioneLettera
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

#End Region ' Columns Property

#Region " Rows Property "

        ''' <summary>
        ''' Same as Rows.Count, for example 0 for an empty table.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Count = Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the zero-based index; an index outside 0 to Count minus 1 raises the
        ''' usual out-of-range exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_075Row
            Get
                Return CType(Rows(index), _760_075Row)
            End Get
        End Property

#End Region ' Rows Property

#Region " Clone Table "

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_075DataTable = CType(MyBase.Clone, _760_075DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region ' Clone Table

#Region " New Row - Remove Row "

        Public Function New_760_075Row() As _760_075Row
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached
            ' until Add_760_075Row puts it in the table.
            Return CType(NewRow(), _760_075Row)
        End Function

        Public Sub Remove_760_075Row(ByVal row As _760_075Row)
            ' Rows.Remove takes the row out of the collection altogether rather than marking it
            ' deleted, so a later database update sees no deletion for it.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_075Row(ByVal row As _760_075Row)
            ' Adding checks the key. A second row with the same NomeFileLettera, Sys_ProcessId and
            ' Sys_UserNumber raises a ConstraintException while constraints are enforced, and a
            ' null in any of these three raises a NoNullAllowedException.
            Rows.Add(row)
        End Sub

#End Region ' New Row - Remove Row

#Region " GetEnumerator "
        'Add GetEnumerator method for support 'For Each statement'
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows themselves, so a For Each over the table can declare its loop
            ' variable as _760_075Row.
            Return Rows.GetEnumerator
        End Function
#End Region 'GetEnumerator

#Region " Row Class Creation "

        ''' <summary>
        ''' Every row the table creates goes through here, which is what makes the casts to
        ''' _760_075Row in Item, New_760_075Row and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_075Row(builder)
        End Function

        ''' <summary>
        ''' Lets the table build arrays of the typed row class, such as those returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_075Row)
        End Function

#End Region ' Row Class Creation

#Region " Find Key "

        ''' <summary>
        ''' Values must come in the key's column order. Example: FindByKey("a.txt", 12, 3) returns
        ''' the row holding those three values, or Nothing when none matches.
        ''' </summary>
        Public Function FindByKey(ByVal [NomeFileLettera] As String, ByVal [Sys_ProcessId] As Integer, ByVal [Sys_UserNumber] As Integer) As _760_075Row
            Return CType(Rows.Find(New Object() {[NomeFileLettera], [Sys_ProcessId], [Sys_UserNumber]}), _760_075Row)
        End Function

#End Region ' Find Key

    End Class

#End Region 'Table

#Region " Row "

    ''' <summary>
    ''' Typed row whose properties read and write through the columns of bridator owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_075Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table captured once at construction, so every property reaches its column through
        ''' it without looking the column up by name.
        ''' </summary>
        Private dt760_075 As _760_075DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder here, and the cast holds because rows of this
            ' class come from _760_075DataTable.NewRowFromBuilder.
            dt760_075 = CType(Table, _760_075DataTable)
        End Sub

#Region " Column: FLAG "

        Public Property FLAG() As String
            Get
                ' Reads through the cached column object and passes the column name to the
                ' base-class helper.
                Return GetFieldString(Me(dt760_075.FLAGColumn), dt760_075.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column's MaxLength of 1 still applies to the value written.
                SetField(Me(dt760_075.FLAGColumn), Value, dt760_075.FLAGColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: FLAG

#Region " Column: NomeFileLettera "

        Public Property NomeFileLettera() As String
            Get
                Return GetFieldString(Me(dt760_075.NomeFileLetteraColumn), dt760_075.NomeFileLetteraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' NomeFileLettera is part of the key, so changing it on a row already in the table
                ' is checked against the other rows and can raise a ConstraintException.
                SetField(Me(dt760_075.NomeFileLetteraColumn), Value, dt760_075.NomeFileLetteraColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: NomeFileLettera

#Region " Column: DescrizioneLettera "

        Public Property DescrizioneLettera() As String
            Get
                Return GetFieldString(Me(dt760_075.DescrizioneLetteraColumn), dt760_075.DescrizioneLetteraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_075.DescrizioneLetteraColumn), Value, dt760_075.DescrizioneLetteraColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: DescrizioneLettera

#Region " Column: Sys_Identity "

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_075.Sys_IdentityColumn), dt760_075.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is filled automatically for new rows; setting it by hand overwrites
                ' that number, and nothing here keeps it unique.
                SetField(Me(dt760_075.Sys_IdentityColumn), Value, dt760_075.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: Sys_Identity

#Region " Column: Sys_ProcessId "

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_075.Sys_ProcessIdColumn), dt760_075.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_ProcessId is part of the key, so a new value must not repeat another row's
                ' key combination.
                SetField(Me(dt760_075.Sys_ProcessIdColumn), Value, dt760_075.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: Sys_ProcessId

#Region " Column: Sys_UserNumber "

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_075.Sys_UserNumberColumn), dt760_075.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_UserNumber is the last key column; the same duplicate check applies to this
                ' value.
                SetField(Me(dt760_075.Sys_UserNumberColumn), Value, dt760_075.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region 'Column: Sys_UserNumber

    End Class

#End Region 'Row

End Class
