' Defines a typed in-memory table of codes with descriptions, flags and change stamps, wrapped in
' its own DataSet subclass. The outer class owns one instance of the nested table class, and the
' table produces instances of the nested row class through NewRowFromBuilder. Each path that
' creates the structure (the default constructor, deserialization, Clone) must finish by building
' the columns (InitClass) or rebinding them (InitVars), because the typed column accessors are
' plain fields. The row properties read those fields through the cached table reference, so a
' table whose fields were never bound returns Nothing from every column accessor.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset holding a single table; its field dtDB_TabCodInvEst must always refer to the table
''' actually stored in Me.Tables, which is why every construction path ends in InitClass or
''' InitVars.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class dsDB_TabCodInvEst
    Inherits DataSetBase

    ' tabella tipizzata DB_TabCodInvEst contenuta nel dataset
    Private dtDB_TabCodInvEst As _DB_TabCodInvEstDataTable

#Region "Costructors"
    ' costruttore di una nuova istanza di dsDB_TabCodInvEst
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ' costruttore di una nuova istanza di dsDB_TabCodInvEst da dati serializzati
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema string is stored under the key "XmlSchema"; when present, the structure is
        ' rebuilt from it instead of from InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before the Merge so that merging fills this typed instance
            ' rather than creating a plain DataTable with the same name; its constructor adds no
            ' columns, so the columns arrive from the Merge.
            If Not ds.Tables("DB_TabCodInvEst") Is Nothing Then Me.Tables.Add(New _DB_TabCodInvEstDataTable(ds.Tables("DB_TabCodInvEst")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints read from the schema into
            ' the empty typed table; preserveChanges False lets incoming values overwrite.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the column fields only after the Merge has created the columns; called
            ' earlier, every accessor would be Nothing.
            InitVars()
        Else
            ' No schema was serialized, so the standard structure is built as in the default
            ' constructor.
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above, so the structure has to
        ' exist before this call.
        Me.GetSerializationData(info, context)
    End Sub

    ' ricostruisce i membri dataset per DataSet che ne erediteranno la struttura
    Friend Sub InitVars()
        ' Columns and tables are looked up by name, so a schema that lacks "DB_TabCodInvEst"
        ' leaves the field Nothing and the table's own InitVars is skipped.
        Me.dtDB_TabCodInvEst = CType(Me.Tables("DB_TabCodInvEst"), _DB_TabCodInvEstDataTable)
        If Not Me.dtDB_TabCodInvEst Is Nothing Then dtDB_TabCodInvEst.InitVars()
    End Sub

    Private Sub InitClass()
        ' Default-constructor path: names the dataset, turns on constraint checking so the unique
        ' key on CodInv is enforced, and creates the table with its columns.
        Me.DataSetName = "dsDB_TabCodInvEst"
        Me.EnforceConstraints = True

        dtDB_TabCodInvEst = New _DB_TabCodInvEstDataTable()
        Me.Tables.Add(dtDB_TabCodInvEst)
    End Sub

    'metodo chiamato durante la serializzazione
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection from being persisted as a property; the
        ' typed structure is recreated by the constructors instead.
        Return False
    End Function

    'metodo chiamato durante la serializzazione
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as for tables: relations are not persisted as a property.
        Return False
    End Function
#End Region

#Region "Business Methods"
    ''' <summary>
    ''' Linear search over Me.Tables comparing exact runtime types, so a subclass of objtype does
    ''' not match; the first match wins.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next dt
        ' No table of that exact type exists in this dataset.
        Return Nothing
    End Function
#End Region

#Region "Business Properties and Methods: DataTables"
    ' proprieta per accedere alla tabella _DB_TabCodInvEst in dsDB_TabCodInvEst
    Public ReadOnly Property _DB_TabCodInvEst() As _DB_TabCodInvEstDataTable
        Get
            Return dtDB_TabCodInvEst
        End Get
    End Property

#End Region

#Region "Clone"
    ' clona la struttura del datset incluse tutte le strutture di tabella, relazione e vincolo.
    ' non vale la pena clonare le righe in quanto il DS restituito servirà per contenerle.
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies structure without rows; the result is cast back to the typed class
        ' so that its table field can be rebound below.
        Dim cln As dsDB_TabCodInvEst = CType(MyBase.Clone(), dsDB_TabCodInvEst)
        ' The clone needs bridator own binding. Otherwise bridator accessor would still point at the source
        ' dataset's table.
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region "DataTable _DB_TabCodInvEst"
    ''' <summary>
    ''' Typed table whose column fields are filled either by InitClass (new table) or by InitVars
    ''' (table whose columns already exist), never by both.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _DB_TabCodInvEstDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references exposed through the *Column properties; they stay valid only as
        ''' long as they point into this table's own Columns collection.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodInv As DataColumn
        Private dcDescrizione As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn


#Region "Costructors"
        ''' <summary>
        ''' Builds the full column set and then stamps the metadata properties inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("DB_TabCodInvEst")
            Me.InitClass()
            ' Both constructors assign the same metadata values, so a change to one must be
            ' repeated in the other.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used while deserializing: only the name is copied from table and no columns are created
        ''' here; the caller merges them in and then calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ' ricostruisce i membri colonna per la tabella indicata
        Friend Sub InitVars()
            ' Each lookup returns Nothing if the column name is absent, which then makes the
            ' matching row property fail when it is used.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcCodInv = Me.Columns("CodInv")
            Me.dcDescrizione = Me.Columns("Descrizione")
            Me.dcManuale = Me.Columns("Manuale")
            Me.dcDataVar = Me.Columns("DataVar")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            ' Every text column gets a MaxLength, and a value longer than that is rejected on
            ' assignment; for example, setting CodInv to "ABC" exceeds its limit of 2.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcCodInv = New DataColumn("CodInv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodInv.MaxLength = 2
            Me.Columns.Add(dcCodInv)

            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 60
            Me.Columns.Add(dcDescrizione)

            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            Me.Columns.Add(dcManuale)

            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            Me.Columns.Add(dcDataVar)

            ' Integer identity generated by the table: with seed 1 and step 1 new rows receive 1,
            ' 2, 3 and so on, and it may never hold DBNull.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' The True argument makes CodInv the primary key, which forbids nulls in it, raises a
            ' ConstraintException on a duplicate code and enables Rows.Find in FindByKey.
            Me.Constraints.Add(New UniqueConstraint("UqcDB_TabCodInvEst", New DataColumn() {dcCodInv}, True))
        End Sub

#End Region

#Region "Public Properties"
        ' accede alla colonna FLAG in _DB_TabCodInvEstDataTable
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        ' accede alla colonna DatVar in _DB_TabCodInvEstDataTable
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ' accede alla colonna OraVar in _DB_TabCodInvEstDataTable
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ' accede alla colonna FlagEdit in _DB_TabCodInvEstDataTable
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ' accede alla colonna CodInv in _DB_TabCodInvEstDataTable
        Public ReadOnly Property CodInvColumn() As DataColumn
            Get
                Return Me.dcCodInv
            End Get
        End Property

        ' accede alla colonna Descrizione in _DB_TabCodInvEstDataTable
        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

        ' accede alla colonna Manuale in _DB_TabCodInvEstDataTable
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property

        ' accede alla colonna DataVar in _DB_TabCodInvEstDataTable
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property

        ' accede alla colonna Sys_Identity in _DB_TabCodInvEstDataTable
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property


        ' accede al numero di elementi contenuti in _DB_TabCodInvEstDataTable
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows whose RowState is Deleted.
                Return Me.Rows.Count
            End Get
        End Property

        ' accede all' elemento indicato in _DB_TabCodInvEstDataTable
        Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodInvEstRow
            Get
                ' Indexes by position; an index outside 0 to Count - 1 throws, and the cast holds
                ' because rows are created through NewRowFromBuilder.
                Return CType(Me.Rows(index), _DB_TabCodInvEstRow)
            End Get
        End Property

#End Region

#Region "Clone"
        ' clona la struttura della tabella _DB_TabCodInvEstDataTable includendo tutti i vincoli
        ' da utilizzare per la creazione di tabelle tra DataSet
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies columns and constraints; InitVars then points the clone's
            ' fields at its own columns instead of at this table's.
            Dim cln As _DB_TabCodInvEstDataTable = CType(MyBase.Clone(), _DB_TabCodInvEstDataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New Row"
        ' crea e ritorna una nuova riga per _DB_TabCodInvEstDataTable
        Public Function New_DB_TabCodInvEstRow() As _DB_TabCodInvEstRow
            ' The row is built with this table's schema but stays detached until
            ' Add_DB_TabCodInvEstRow is called, so the key check happens only then.
            Return CType(Me.NewRow(), _DB_TabCodInvEstRow)
        End Function
#End Region

#Region "Public Methods"

        ' rimuove la row in input dalla collection
        Public Sub Remove_DB_TabCodInvEstRow(ByVal row As _DB_TabCodInvEstRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no pending delete remains for it afterwards.
            Me.Rows.Remove(row)
        End Sub

        ' aggiunge la row in input alla collection
        Public Sub Add_DB_TabCodInvEstRow(ByVal row As _DB_TabCodInvEstRow)
            ' Adding checks the CodInv primary key, so a missing or repeated code throws here and
            ' the row is not added.
            Me.Rows.Add(row)
        End Sub

        ' enumeratore delle righe contenute in _DB_TabCodInvEstDataTable
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields DataRow objects, which can be cast to _DB_TabCodInvEstRow since every row
            ' comes from NewRowFromBuilder.
            Return Me.Rows.GetEnumerator()
        End Function

        ' metodo chiamato per ogni row aggiunta alla tabella
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Hook used by NewRow and by loading, so that every row in this table is a
            ' _DB_TabCodInvEstRow.
            Return New _DB_TabCodInvEstRow(builder)
        End Function

        ' restituisce il tipo delle righe della tabella
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabCodInvEstRow)
        End Function

        ' cerca per chiave
        Public Function FindByKey(ByVal CodInv As String) As _DB_TabCodInvEstRow
            ' Looks up by the primary key on CodInv set in InitClass; returns Nothing when no row
            ' has that code, for example FindByKey("ZZ") on a table without it.
            Return CType(Me.Rows.Find(New Object() {CodInv}), _DB_TabCodInvEstRow)
        End Function


#End Region
    End Class
#End Region

#Region "DataRow _DB_TabCodInvEstRow"
    ''' <summary>
    ''' Typed row exposing each column as a property; every accessor passes the current value and
    ''' the column name to the helpers of DataRowBase.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _DB_TabCodInvEstRow
        Inherits DataRowBase
        ' riferimento alla tabella tipizzata associata
        Private dtDB_TabCodInvEst As _DB_TabCodInvEstDataTable

        ''' <summary>
        ''' The table reference is cast once here so that each property can reach the typed column
        ''' fields without repeating the conversion.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached here so each property can reach bridator column.
            Me.dtDB_TabCodInvEst = CType(Me.Table, _DB_TabCodInvEstDataTable)
        End Sub

        ' proprietà che controllano l'accesso  in _DB_TabCodInvEstdataTable

        Public Property FLAG() As String
            Get
                ' Reads through the table's FLAGColumn field, so it depends on InitClass or
                ' InitVars having bound that field.
                Return GetFieldString(Me(dtDB_TabCodInvEst.FLAGColumn), dtDB_TabCodInvEst.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.FLAGColumn), Value, dtDB_TabCodInvEst.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.DatVarColumn), dtDB_TabCodInvEst.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.DatVarColumn), Value, dtDB_TabCodInvEst.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.OraVarColumn), dtDB_TabCodInvEst.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.OraVarColumn), Value, dtDB_TabCodInvEst.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.FlagEditColumn), dtDB_TabCodInvEst.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.FlagEditColumn), Value, dtDB_TabCodInvEst.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property CodInv() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.CodInvColumn), dtDB_TabCodInvEst.CodInvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodInv is the primary key, so assigning a value already used by another row of
                ' the table breaks the unique constraint.
                Me.SetField(Me(dtDB_TabCodInvEst.CodInvColumn), Value, dtDB_TabCodInvEst.CodInvColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.DescrizioneColumn), dtDB_TabCodInvEst.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.DescrizioneColumn), Value, dtDB_TabCodInvEst.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.ManualeColumn), dtDB_TabCodInvEst.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.ManualeColumn), Value, dtDB_TabCodInvEst.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(Me(dtDB_TabCodInvEst.DataVarColumn), dtDB_TabCodInvEst.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtDB_TabCodInvEst.DataVarColumn), Value, dtDB_TabCodInvEst.DataVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Holds the auto-increment value; GetFieldInt is used instead of GetFieldString because
        ''' the column is Int32.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dtDB_TabCodInvEst.Sys_IdentityColumn), dtDB_TabCodInvEst.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Assigning a value here replaces the number the table generated for this row.
                Me.SetField(Me(dtDB_TabCodInvEst.Sys_IdentityColumn), Value, dtDB_TabCodInvEst.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region


End Class
