' Defines a typed ADO.NET dataset that holds one table, "760_131", together with its typed table
' and typed row classes. The dataset gets its table in one of two ways: the default constructor
' builds it in full, or deserialization merges an XML schema string into a typed table shell. Both
' paths end with the cached column fields bound, by InitClass or by InitVars. The typed table owns
' the column definitions, the five-column primary key and lookup by key, and it creates rows
' through NewRowFromBuilder so that every row is a _760_131Row. Each row caches its table and
' reads and writes values through that table's column accessors and the helper methods of
' DataRowBase.
Imports Bridator.Framework.Base.Serv_DefBase

Imports System.Runtime.Serialization

Imports System.IO

Imports System.Xml

''' <summary>
''' The class is serializable through a custom deserialization constructor, and DebuggerStepThrough
''' makes the debugger step over its members instead of into them.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_131
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars; it stays Nothing when a deserialized
    ''' schema has no table named "760_131".
    ''' </summary>
    Private dt760_131 As _760_131DataTable

#Region "Costruttore"

    ''' <summary>
    ''' Builds the table, its columns and its unique key from scratch, with no schema input.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
#End Region

#Region "Serializzazione"

    ''' <summary>
    ''' Rebuilds the structure first and only then reads the data, so the rows read from info have
    ''' typed columns to land in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' If there is no XmlSchema entry, the table is built with bridator full column set and key, as
        ' in the default constructor.
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a scratch DataSet, and only its structure is carried over
            ' into this one.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("760_131") Is Nothing) Then
                ' The typed table is added before Merge, so Merge fills this table by name instead
                ' of adding a plain DataTable. The table constructor takes only the name, so bridator
                ' columns arrive through Merge.
                Me.Tables.Add(New _760_131DataTable(ds.Tables("760_131")))
            End If

            ' The name and the constraint setting are taken from the schema dataset, so the
            ' rebuilt dataset keeps the serialized values rather than the defaults of InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every table and column of
            ' the schema dataset is copied in, and any that are not already present are added.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because the typed table's columns exist only once
            ' Merge has added them.
            Me.InitVars()
        Else
            ' With no schema string, the result matches a dataset built by the default
            ' constructor.
            Me.InitClass()
        End If

        ' Runs after the structure is complete, so the serialized rows are read into the tables
        ' set up above.
        GetSerializationData(info, context)
    End Sub
#End Region

#Region " InitVars and InitClass "
    ''' <summary>
    ''' Rebinds the cached table field by name after Merge or Clone have replaced the table objects.
    ''' When no "760_131" table exists, the field is Nothing and the table's own InitVars is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_131 = CType(Me.Tables("760_131"), _760_131DataTable)
        If (Not Me.dt760_131 Is Nothing) Then
            Me.dt760_131.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Called only from the constructors. The table added here already has its columns and key,
    ''' because its parameterless constructor runs its own InitClass.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_131"
        Me.EnforceConstraints = True

        Me.dt760_131 = New _760_131DataTable()
        Me.Tables.Add(Me.dt760_131)
    End Sub
#End Region

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property value,
    ''' because the table is always rebuilt by InitClass or from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not persisted either; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#Region "GetTabellaByType"

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a derived type does not
    ''' match. For example, GetType(_760_131DataTable) returns the typed table, and any type with no
    ''' match, including Nothing, returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As DataTable

        For Each tb In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next

        Return Nothing
    End Function
#End Region

#Region "Accessors"

    ''' <summary>
    ''' Returns the cached field, so it is Nothing whenever InitVars found no table of that name.
    ''' </summary>
    Public ReadOnly Property _760_131() As _760_131DataTable
        Get
            Return Me.dt760_131
        End Get
    End Property

#End Region

#Region "Clone"

    ''' <summary>
    ''' The base clone produces new table objects, so InitVars is needed to point the clone's field
    ''' at its own table rather than at nothing.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim DSobj As ds760_131 = CType(MyBase.Clone(), ds760_131)
        DSobj.InitVars()
        Return DSobj
    End Function
#End Region

#Region " _760_131 "

    ''' <summary>
    ''' Typed table for "760_131". It defines the columns, the unique key over five columns and
    ''' typed row access, and it enumerates its rows directly.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_131DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column field is set either by InitClass, which creates the column, or by InitVars,
        ''' which looks it up by name on a table whose columns arrived another way.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcInterpello_1 As DataColumn
        Private dcCompDedotti_1 As DataColumn
        Private dcCredInAzioni_1 As DataColumn
        Private dcCredInStrum_1 As DataColumn
        Private dcInterpello_2 As DataColumn
        Private dcCompDedotti_2 As DataColumn
        Private dcCredInAzioni_2 As DataColumn
        Private dcCredInStrum_2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass; unlike the other constructor, it builds the full column
        ''' set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_131")
            Me.InitClass()
            'Inizialializzazione delle variabili aggiunte a mano dall'utente  
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            'Fine inizializzazione    	      
        End Sub

        ''' <summary>
        ''' Used only on deserialization. The table argument supplies its name alone, and the
        ''' columns and key come later from Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Inizialializzazione delle variabili aggiunte a mano dall'utente
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            'Fine inizializzazione
        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A missing column leaves bridator field as Nothing, and bridator
        ''' accessor then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcInterpello_1 = Me.Columns("Interpello_1")
            Me.dcCompDedotti_1 = Me.Columns("CompDedotti_1")
            Me.dcCredInAzioni_1 = Me.Columns("CredInAzioni_1")
            Me.dcCredInStrum_1 = Me.Columns("CredInStrum_1")
            Me.dcInterpello_2 = Me.Columns("Interpello_2")
            Me.dcCompDedotti_2 = Me.Columns("CompDedotti_2")
            Me.dcCredInAzioni_2 = Me.Columns("CredInAzioni_2")
            Me.dcCredInStrum_2 = Me.Columns("CredInStrum_2")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            ' String columns get a MaxLength, and assigning a longer value to one of them raises
            ' an exception; for example, a 7-character DatVar exceeds the limit of 6.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property only tags the column as metadata. The actual key is the
            ' unique constraint added at the end of InitClass.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)
            ' The Interpello columns are Int16, and the amount columns that follow are Int64; none
            ' of these numeric columns disallows nulls.
            Me.dcInterpello_1 = New DataColumn("Interpello_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInterpello_1)
            Me.dcCompDedotti_1 = New DataColumn("CompDedotti_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompDedotti_1)
            Me.dcCredInAzioni_1 = New DataColumn("CredInAzioni_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredInAzioni_1)
            Me.dcCredInStrum_1 = New DataColumn("CredInStrum_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredInStrum_1)
            Me.dcInterpello_2 = New DataColumn("Interpello_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInterpello_2)
            Me.dcCompDedotti_2 = New DataColumn("CompDedotti_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompDedotti_2)
            Me.dcCredInAzioni_2 = New DataColumn("CredInAzioni_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredInAzioni_2)
            Me.dcCredInStrum_2 = New DataColumn("CredInStrum_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredInStrum_2)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers new rows 1, 2, 3 and so on within this table instance, and it
            ' never accepts a null.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and does not allow nulls, so a row must have it set before
            ' it is added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The final True argument makes this the primary key, which also disallows nulls in
            ' all five columns. Sys_NumArc is part of the key even though it has no "PK" extended
            ' property. The column order here is the order FindByKey expects.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_131", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each column accessor returns the cached field, which the row properties rely on; a
        ''' column that InitVars did not find gives Nothing here.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property Interpello_1Column() As DataColumn
            Get
                Return Me.dcInterpello_1
            End Get
        End Property
        Public ReadOnly Property CompDedotti_1Column() As DataColumn
            Get
                Return Me.dcCompDedotti_1
            End Get
        End Property
        Public ReadOnly Property CredInAzioni_1Column() As DataColumn
            Get
                Return Me.dcCredInAzioni_1
            End Get
        End Property
        Public ReadOnly Property CredInStrum_1Column() As DataColumn
            Get
                Return Me.dcCredInStrum_1
            End Get
        End Property
        Public ReadOnly Property Interpello_2Column() As DataColumn
            Get
                Return Me.dcInterpello_2
            End Get
        End Property
        Public ReadOnly Property CompDedotti_2Column() As DataColumn
            Get
                Return Me.dcCompDedotti_2
            End Get
        End Property
        Public ReadOnly Property CredInAzioni_2Column() As DataColumn
            Get
                Return Me.dcCredInAzioni_2
            End Get
        End Property
        Public ReadOnly Property CredInStrum_2Column() As DataColumn
            Get
                Return Me.dcCredInStrum_2
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        'Restituisce il numero di righe della tabella
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows of every state still in the collection, including rows marked
                ' Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

#Region "Clone"

        Public Overrides Function Clone() As DataTable

            ' The base clone copies structure but not rows, and the result is cast back to the
            ' typed table.
            Dim dtTable As _760_131DataTable = CType(MyBase.Clone(), _760_131DataTable)
            ' The column fields of the cloned table must be rebound by name, or bridator column
            ' accessors would return Nothing.
            dtTable.InitVars()
            Return dtTable

        End Function

        'Restituisce un nuovo oggetto _760_131Row preformattato per tabella
        Public Function New_760_131Row() As _760_131Row
            ' NewRow goes through NewRowFromBuilder below, so the cast always succeeds. The row
            ' stays detached until it is passed to Add_760_131Row.
            Return CType(Me.NewRow, _760_131Row)
        End Function

        'Rimuove l'oggetto _760_131Row specificato dalla tabella
        Public Sub Remove_760_131Row(ByVal row As _760_131Row)
            ' Rows.Remove takes the row out of the collection at once, unlike Delete, which would
            ' keep it in Deleted state for a later update.
            Me.Rows.Remove(row)
        End Sub

        'Aggiunge un oggetto _760_131Row alla tabella
        Public Sub Add_760_131Row(ByVal row As _760_131Row)
            ' Adding checks the non-null columns and the five-column key, so a missing Sys_NumDic
            ' or a duplicate key raises an exception here.
            Me.Rows.Add(row)
        End Sub

        'Funzione di enumerazione
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets callers use For Each directly on the table. Each item is a DataRow that can be
            ' cast to _760_131Row.
            Return Me.Rows.GetEnumerator
        End Function

        'Crea un'istanza della riga pre-formattata
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The hook through which the table creates every row, so every row in this table is a
            ' _760_131Row.
            Return New _760_131Row(builder)
        End Function

#End Region

#Region "GetRowType"

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type to use, for example when it builds typed row
            ' arrays.
            Return GetType(_760_131Row)
        End Function
#End Region

        'Restituisce la riga specificata in base alla chiave primaria
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_131Row
            ' The values must follow the key order ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, ChiaveMov, Sys_NumArc. When no row matches, Find returns Nothing, and
            ' so does this method.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_131Row)
        End Function

        'restituisce l'oggetto Iesimo della riga di raccolta
        Default Public ReadOnly Property Item(ByVal index As System.Int32) As _760_131Row
            Get
                ' Indexes over Rows in collection order; an index outside 0 to Count - 1 raises an
                ' exception from the Rows collection.
                Return CType(Me.Rows(index), _760_131Row)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Typed row for "760_131". Its properties read and write values through the cached table's
    ''' column objects.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_131Row
        Inherits DataRowBase

        Private dt760_131 As _760_131DataTable

        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, which passes in the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached here; every typed accessor on the row reads bridator column
            ' through it.
            Me.dt760_131 = CType(Me.Table, _760_131DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every property of this row passes the cached table's column object, so all of
                ' them depend on that table's column fields being bound.
                Return Me.GetFieldString(Me.dt760_131.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.FLAGColumn, Value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.DatVarColumn, Value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.OraVarColumn, Value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.FlagEditColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is one of the five key columns, so changing it on a row that is already
        ''' in the table is checked against the unique key.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.ChiavePadreDicColumn, Value)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.ChiavePadreCustomColumn, Value)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.ChiaveCustomColumn, Value)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.ChiaveMovColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.ChiaveMovColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Interpello_1 is restricted to a fixed set of values when set through this property.
        ''' </summary>
        Public Property Interpello_1() As Int16
            Get
                Return Me.GetFieldShort(Me.dt760_131.Interpello_1Column)
            End Get
            Set(ByVal Value As Int16)
                ' The value is checked as a substring of "0|1|2", so only 0, 1 and 2 pass; for
                ' example, 3 gives "3", which is not found, and 12 gives "12", which is also not
                ' found.
                If "0|1|2".Contains(Value.ToString) Then
                    Me.SetField(Me.dt760_131.Interpello_1Column, Value)
                Else
                    ' A rejected value shows a message and is not stored, so the column keeps its
                    ' previous value and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello_1 della tabella 760_131", Value.ToString))
                End If
            End Set
        End Property

        Public Property CompDedotti_1() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CompDedotti_1Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CompDedotti_1Column, Value)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that forwards the Boolean flag to GetFieldlong; the value itself
        ''' can only be set through the property without an argument.
        ''' </summary>
        Public ReadOnly Property CompDedotti_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CompDedotti_1Column, bolNegative)
            End Get
        End Property

        Public Property CredInAzioni_1() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInAzioni_1Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CredInAzioni_1Column, Value)
            End Set
        End Property

        Public ReadOnly Property CredInAzioni_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInAzioni_1Column, bolNegative)
            End Get
        End Property

        Public Property CredInStrum_1() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInStrum_1Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CredInStrum_1Column, Value)
            End Set
        End Property

        Public ReadOnly Property CredInStrum_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInStrum_1Column, bolNegative)
            End Get
        End Property

        Public Property Interpello_2() As Int16
            Get
                Return Me.GetFieldShort(Me.dt760_131.Interpello_2Column)
            End Get
            Set(ByVal Value As Int16)
                ' The same rule as Interpello_1: only 0, 1 or 2 is stored, and any other value
                ' shows a message instead.
                If "0|1|2".Contains(Value.ToString) Then
                    Me.SetField(Me.dt760_131.Interpello_2Column, Value)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello_2 della tabella 760_131", Value.ToString))
                End If
            End Set
        End Property

        Public Property CompDedotti_2() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CompDedotti_2Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CompDedotti_2Column, Value)
            End Set
        End Property

        Public ReadOnly Property CompDedotti_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CompDedotti_2Column, bolNegative)
            End Get
        End Property

        Public Property CredInAzioni_2() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInAzioni_2Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CredInAzioni_2Column, Value)
            End Set
        End Property

        Public ReadOnly Property CredInAzioni_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInAzioni_2Column, bolNegative)
            End Get
        End Property

        Public Property CredInStrum_2() As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInStrum_2Column)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.dt760_131.CredInStrum_2Column, Value)
            End Set
        End Property

        Public ReadOnly Property CredInStrum_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.dt760_131.CredInStrum_2Column, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fifth key column, so it must be set before the row is added, and it
        ''' takes part in FindByKey.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.dt760_131.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.dt760_131.Sys_NumArcColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value here replaces the number the auto-increment column would otherwise
        ''' generate.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me.dt760_131.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.dt760_131.Sys_IdentityColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before Add_760_131Row, because the column does not allow nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me.dt760_131.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.dt760_131.Sys_NumDicColumn, Value)
            End Set
        End Property

    End Class

#End Region

End Class
