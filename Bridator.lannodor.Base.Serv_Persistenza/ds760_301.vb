' Defines a typed DataSet with one table named 760_301, whose rows hold a one-character flag, a
' three-character code, a description and an auto-numbered identity. The outer DataSet creates the
' table in one of two ways: fresh through InitClass, or, when deserialized, from an embedded XML
' schema followed by a merge. In both cases it keeps a cached reference to the table, and InitVars
' must refresh that reference whenever the table set changes. The nested table class builds the
' columns and a primary key on Codice, and it creates typed rows. Each row caches its owning table
' and reads or writes fields through the base row helpers, using that table's column objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
 Public Class ds760_301
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Private dt760_301 As _760_301DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' The schema string comes from the serialization info. When it is present it drives the
        ' rebuild; when it is absent the standard table is built from code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            Dim textreader As IO.TextReader = New IO.StringReader(strSchema)
            Dim xmlReader As XmlTextReader = New XmlTextReader(textreader)
            ' External resolution is switched off and DTD processing is prohibited, so a schema
            ' that contains a DTD makes ReadXmlSchema throw instead of processing it.
            xmlReader.XmlResolver = Nothing
            xmlReader.DtdProcessing = DtdProcessing.Prohibit
            ds.ReadXmlSchema(CType(xmlReader, XmlReader))
            If Not (ds.Tables.Item("760_301") Is Nothing) Then
                ' This table starts with no columns. Bridator columns arrive only through the Merge
                ' below, which adds them because it uses MissingSchemaAction.Add.
                Me.Tables.Add(New _760_301DataTable(ds.Tables.Item("760_301")))
            End If
            ' The name and the constraint setting come from the deserialized schema, not from the
            ' defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Rebinding is needed here because the cached table field is still Nothing after the
            ' merge. If the schema had no 760_301 table, the field stays Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Called last on both branches, once the tables exist.
        Me.GetSerializationData(info, context)

    End Sub
    ''' <summary>
    ''' Looks the table up by name and casts it. If the name is absent, the field becomes Nothing
    ''' and no column fields are rebound.
    ''' </summary>
    Friend Sub InitVars()
        dt760_301 = CType(Me.Tables("760_301"), _760_301DataTable)
        If Not (dt760_301 Is Nothing) Then
            dt760_301.InitVars()
        End If
    End Sub
    '*** Inizializzazione ***
    Private Sub InitClass()


        ' These are the defaults for a fresh instance; the deserialization path takes these values
        ' from the schema instead.
        Me.DataSetName = "ds760_301"
        Me.EnforceConstraints = True
        dt760_301 = New _760_301DataTable()
        Me.Tables.Add(dt760_301)

    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations from being serialized as separate properties. The
    ''' deserialization constructor rebuilds them from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches by exact runtime type through Object.Equals, so a table of a derived type does not
    ''' match, and the result is Nothing when no table matches. For example, passing
    ''' GetType(_760_301DataTable) returns the 760_301 table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_301DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds the full column set. Both constructors assign the same database name, year, empty
        ''' schema, update order of zero and program namespace to the base table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_301")
            InitClass()

            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the passed table is used; its rows are not copied here.
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        ' **** Proprieta *****
        Friend Sub InitVars()
            ' Rebinds the column fields by name after a merge or clone. A column missing from the
            ' table leaves its field set to Nothing.
            dcFLAG = Me.Columns("FLAG")
            dcCodice = Me.Columns("Codice")
            dcDescr = Me.Columns("Descr")
            dcSys_Identity = Me.Columns("Sys_Identity")

        End Sub
        '*** Inizializzazioen della classe ***
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)


            ' Codice is limited to three characters. DataColumn rejects a longer string, so
            ' assigning ABCD throws while AB is accepted.
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 3
            dcCodice.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodice)


            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 100
            ' Descr also carries the PK extended property, but the unique constraint below covers
            ' Codice alone. Find and FindByKey therefore search on Codice only.
            dcDescr.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDescr)


            ' Identity values are generated locally, starting at 1 and stepping by 1, so three
            ' added rows get 1, 2 and 3. Null is not allowed.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' The True argument makes this constraint the primary key, so adding a second row with
            ' the same Codice is rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_301", New DataColumn() {dcCodice}, True))

        End Sub

        '*** Accesso Colonne ***
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        '*** Accesso Righe ***
        ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_301Row
            Get
                ' An index outside the range 0 to Count minus 1 throws from the Rows collection.
                Return CType(Me.Rows(index), _760_301Row)
            End Get
        End Property

        '*** Funzioni di Clone
        Public Overrides Function Clone() As System.Data.DataTable
            ' The clone has the table structure but no rows. InitVars then rebinds the clone's
            ' column fields to the clone's own columns.
            Dim cln As _760_301DataTable = CType(MyBase.Clone(), _760_301DataTable)
            cln.InitVars()
            Return cln
        End Function


        '*** Inserimento nuova riga nella tabella ***
        Public Function New_760_301Row() As _760_301Row
            ' NewRow goes through NewRowFromBuilder, which is why the cast succeeds. The row stays
            ' detached until it is passed to Add_760_301Row.
            Return CType(Me.NewRow(), _760_301Row)
        End Function
        '*** Rimozione riga dalla tabella ***
        Public Sub Remove_760_301Row(ByVal row As _760_301Row)
            Me.Rows.Remove(row)
        End Sub
        '*** Aggiunta riga alla tabella ***
        Public Sub Add_760_301Row(ByVal row As _760_301Row)
            Me.Rows.Add(row)
        End Sub

        ' *** Enumeratore ***
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields the rows as Object; each one is a _760_301Row created by NewRowFromBuilder.
            Return Me.Rows.GetEnumerator()
        End Function

        '*** Creazione nuova riga type-sicura ***
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_301Row(builder)
        End Function

        '*** Tipo della riga della tabella ***
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_301Row)
        End Function
        Public Function FindByKey(ByVal Codice As String) As _760_301Row
            ' Searches the primary key set by the unique constraint and returns Nothing when no
            ' row has that code.
            Return CType(Rows.Find(New Object() {Codice}), _760_301Row)
        End Function
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_301 As _760_301DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once so each property can reach its column objects. Those
            ' column fields must already be bound on the table.
            dt760_301 = CType(Me.Table(), _760_301DataTable)

        End Sub

        '*** Settings del campo del database ***
        Public Property FLAG() As String
            Get
                ' Each getter and setter passes the cell value and the column name to the base row
                ' helpers, and every field below repeats this pattern.
                Return GetFieldString(Me(dt760_301.FLAGColumn), dt760_301.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_301.FLAGColumn), Value, dt760_301.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return GetFieldString(Me(dt760_301.CodiceColumn), dt760_301.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_301.CodiceColumn), Value, dt760_301.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(Me(dt760_301.DescrColumn), dt760_301.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_301.DescrColumn), Value, dt760_301.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_301.Sys_IdentityColumn), dt760_301.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_301.Sys_IdentityColumn), Value, dt760_301.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class

    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As ds760_301 = CType(MyBase.Clone, ds760_301)
        ' This is the same rebinding as in the table clone; without it, the clone's cached table
        ' field would not refer to its own table.
        cln.InitVars()
        Return cln
    End Function

    Public ReadOnly Property _760_301() As _760_301DataTable
        Get
            ' Returns Nothing when a deserialized schema lacked the 760_301 table.
            Return dt760_301
        End Get
    End Property
End Class
