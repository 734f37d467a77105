' Defines a typed DataSet with a single table named "760_338" that has twenty columns, plus typed
' classes for that table and for its rows. The DataSet builds the table, the table keeps a field
' for each of its DataColumn objects, and each row property reads or writes its value through
' those cached columns using helpers inherited from DataRowBase. For binary serialization only an
' XML schema is written in place of the table and relation collections. When deserializing, the
' table is rebuilt from that schema before the data is loaded. Whenever the tables are replaced,
' as in deserialization and Clone, InitVars has to run again so the cached fields point at the
' live table and columns.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet that owns a single _760_338DataTable and exposes it through the _760_338 property.
''' It also provides type-based table lookup and schema-based serialization.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_338
    Inherits DataSetBase

#Region " Tabelle "

    ''' <summary>
    ''' Cached reference to the table held in Tables. InitClass sets it, and InitVars resets it
    ''' after deserialization or Clone. It is Nothing when a deserialized schema has no "760_338"
    ''' table.
    ''' </summary>
    Private dt760_338 As _760_338DataTable

#End Region 'Tabelle

#Region " Costruttore "

    ''' <summary>
    ''' Builds the DataSet from scratch: InitClass creates the typed table with all of its columns
    ''' and its key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the structure from the stored XML schema and only
    ''' then loads the serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws when the "XmlSchema" entry is missing altogether, so the Else branch
        ' runs only when the entry was stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' strSchema deve essere diversa da Nothing se la DataSet e' tipizzata
        If Not strSchema Is Nothing Then
            ' The schema is read into a temporary plain DataSet so its table and column
            ' definitions can be inspected before being copied into this typed instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("760_338") Is Nothing Then
                ' The typed table is added before Merge. Merge then fills this typed instance
                ' instead of adding a plain DataTable of the same name. The table(DataTable)
                ' constructor copies only the name, so at this point the table has no columns.
                Tables.Add(New _760_338DataTable(ds.Tables("760_338")))
            End If
            ' The name and the constraint setting come from the schema, not from InitClass, so a
            ' deserialized DataSet keeps whatever the serializing side had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies the schema's columns and constraints into
            ' the still-empty typed table. Passing False for preserveChanges lets incoming values
            ' take precedence.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow Merge because the columns it looks up by name exist only
            ' after the merge.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches after the structure is in place, so the serialized rows are loaded
        ' into the typed table's columns.
        Me.GetSerializationData(info, context)
    End Sub

#End Region 'Costruttore

#Region " Funzioni e Sub Friend "

    ''' <summary>
    ''' Inizializza le variabili interne della classe alle tabelle e colonne utilizzate dalla dataset (Funzione richiamata internamente)
    ''' </summary>
    ''' <remarks>
    ''' Utilizzata internamente dalla classe, non chiamare.
    ''' </remarks>
    Friend Sub InitVars()
        ' If the table is missing, the lookup gives Nothing and the cast leaves the field Nothing,
        ' which the next line guards against before binding the columns.
        dt760_338 = CType(Tables("760_338"), _760_338DataTable)
        If Not dt760_338 Is Nothing Then dt760_338.InitVars()
    End Sub

#End Region

#Region " Funzioni e Sub Private "

    ''' <summary>
    ''' Inizializza la classe (Funzione richiamata internamente)
    ''' </summary>
    ''' <remarks>
    ''' Utilizzata internamente dalla classe, non chiamare.
    ''' </remarks>
    Private Sub InitClass()
        ' Sets the name and enables constraint checking, so the unique key defined in the table's
        ' InitClass is enforced when rows are added or changed.
        DataSetName = "ds760_338"
        EnforceConstraints = True
        ' The field and the Tables entry refer to the same instance, so the _760_338 property and
        ' Tables("760_338") return the same table.
        dt760_338 = New _760_338DataTable
        Tables.Add(dt760_338)
    End Sub

#End Region

#Region " Funzioni e Sub Overrides "

    ''' <summary>
    ''' Ritorna un valore booleano che indica se le tabelle della DataSet devono essere serializzate (Funzione richiamata internamente)
    ''' </summary>
    ''' <remarks>
    ''' Tale funzione e' ridefinita dalla classe class per evitare di serializzare le tabelle (infatti viene serializzato un XmlSchema
    ''' che descrive la struttura della DataSet tipizzata)
    ''' </remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the base DataSet from writing the table collection itself. The
        ' deserialization constructor instead recreates the tables from the "XmlSchema" entry.
        Return False
    End Function

    ''' <summary>
    ''' Ritorna un valore booleano che indica se la relazioni della DataSet devono essere serializzate (Funzione richiamata internamente)
    ''' </summary>
    ''' <remarks>
    ''' Tale funzione e' ridefinita dalla classe class per evitare di serializzare le relazioni (infatti viene serializzato un XmlSchema
    ''' che descrive la struttura della DataSet tipizzata)
    ''' </remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " Funzioni e Sub Public "

    ''' <summary>
    ''' Ritorna la classe Bridator.Framework.Base.Serv_DefBase.DataTableBase
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        ' Loop variable over Tables, declared as plain DataTable because the collection yields
        ' DataTable items.
        Dim dt As DataTable

        ' The match is on the exact runtime type, so a table whose class derives from objtype is
        ' not returned. The first matching table wins, and Nothing is returned when none matches
        ' or when objtype is Nothing.
        For Each dt In Tables
            ' The cast throws if the matched table does not derive from DataTableBase. The
            ' _760_338DataTable held here does derive from it.
            If Equals(dt.GetType, objtype) Then Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next

        Return Nothing

    End Function
#End Region 'Funzioni e Sub Public

#Region " Proprieta' "

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. It can therefore be Nothing after
    ''' deserialization from a schema without this table.
    ''' </summary>
    Public ReadOnly Property _760_338() As _760_338DataTable
        Get
            Return dt760_338
        End Get
    End Property

#End Region 'Proprieta'

#Region " Funzioni e Sub Overrides "

    ''' <summary>
    ''' Clona la DataSet (Funzione richiamata internamente)
    ''' </summary>
    ''' <remarks>
    ''' Tale funzione e' ridefinita dalla classe per tenere conto delle variabili della DataSet tipizzata
    ''' </remarks>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone produces an instance of this same class with the structure but no rows.
        ' InitVars then rebinds the clone's cached table and column fields to the clone's own
        ' table, so its accessors do not refer to this DataSet's table.
        Dim cln As ds760_338 = CType(MyBase.Clone(), ds760_338)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Classes "

#Region " _760_338_DataTable "

    ''' <summary>
    ''' Typed table: it keeps a field for every column, defines the five-column primary key, and
    ''' creates _760_338Row objects as its rows so indexer, enumeration and FindByKey results can be
    ''' cast to that type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_338DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Colonne "

        ''' <summary>
        ''' One field per column. InitClass fills these fields when it creates the columns, and
        ''' InitVars refills them by name when the columns come from elsewhere. The *Column
        ''' properties return these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcAnno As DataColumn
        Private dcTipo As DataColumn
        Private dcTotaleSpesa As DataColumn
        Private dcSpesaSostenuta As DataColumn
        Private dcDetrazione As DataColumn
        Private dcNumRata As DataColumn
        Private dcImportoRata As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region 'Colonne

#Region " Costruttori "

        ''' <summary>
        ''' Used when the DataSet is built from scratch. InitClass adds the columns and the key
        ''' before the persistence settings below are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_338")
            InitClass()

            ' The same settings are assigned in the table(DataTable) constructor. Changing one
            ' without the other would make a table's settings depend on which constructor created
            ' it.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the source table's name is taken and InitClass is not
        ''' called, so columns arrive later through Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.new(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

#End Region 'Costruttori

#Region " Funzioni e Sub Friend "

        ''' <summary>
        ''' Inizializza le variabili interne della classe alle tabelle e colonne utilizzate dalla tabella (Funzione richiamata internamente)
        ''' </summary>
        ''' <remarks>
        ''' Utilizzata internamente dalla classe, non chiamare.
        ''' </remarks>
        Friend Sub InitVars()
            ' Columns(name) gives Nothing for a name that is not present. The matching field and
            ' *Column property are then Nothing, and the row property using that column fails when
            ' accessed.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcProvenienza = Columns("Provenienza")
            dcCalcolo = Columns("Calcolo")
            dcCodFis = Columns("CodFis")
            dcAnno = Columns("Anno")
            dcTipo = Columns("Tipo")
            dcTotaleSpesa = Columns("TotaleSpesa")
            dcSpesaSostenuta = Columns("SpesaSostenuta")
            dcDetrazione = Columns("Detrazione")
            dcNumRata = Columns("NumRata")
            dcImportoRata = Columns("ImportoRata")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

#End Region 'Funzioni e Sub Friend

#Region " Funzioni e Sub Private "

        ''' <summary>
        ''' Inizializza la classe (Funzione richiamata internamente)
        ''' </summary>
        ''' <remarks>
        ''' Utilizzata internamente dalla classe, non chiamare.
        ''' </remarks>
        Private Sub InitClass()

            ' The string columns get a MaxLength. Assigning a longer string throws: with MaxLength
            ' 1, a two-character value for FLAG is rejected.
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
            ' The "PK" extended property is set only on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom. It is metadata for code that reads ExtendedProperties and does not by
            ' itself create a key.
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
            ' Int16 and Int64 columns get no MaxLength, because MaxLength applies only to string
            ' columns.
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvenienza)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipo)
            dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleSpesa)
            dcSpesaSostenuta = New DataColumn("SpesaSostenuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpesaSostenuta)
            dcDetrazione = New DataColumn("Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDetrazione)
            dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRata)
            dcImportoRata = New DataColumn("ImportoRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImportoRata)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered by the table. With seed 1 and step 1, the first row gets 1,
            ' the next gets 2, and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic rejects nulls and has no default or autoincrement, so a row must have it
            ' set before it is added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True makes these five columns the table's PrimaryKey, which also forbids
            ' null in each of them. FindByKey relies on this key, and a duplicate combination of
            ' the five values raises a constraint error.
            Constraints.Add(New UniqueConstraint("Uqc760_338", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

#End Region 'Funzioni e Sub Private

#Region " Proprieta' "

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
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property TotaleSpesaColumn() As DataColumn
            Get
                Return dcTotaleSpesa
            End Get
        End Property
        Public ReadOnly Property SpesaSostenutaColumn() As DataColumn
            Get
                Return dcSpesaSostenuta
            End Get
        End Property
        Public ReadOnly Property DetrazioneColumn() As DataColumn
            Get
                Return dcDetrazione
            End Get
        End Property
        Public ReadOnly Property NumRataColumn() As DataColumn
            Get
                Return dcNumRata
            End Get
        End Property
        Public ReadOnly Property ImportoRataColumn() As DataColumn
            Get
                Return dcImportoRata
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
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' throws, as with Rows(index).
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_338Row
            Get
                Return CType(Rows(index), _760_338Row)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                'E' stata aggiunta la property count per supportare la sintassi "For each row In table" che in fase di Runtime
                'viene comunque convertita da VB.NET con l'equivalente "IEnumerator row In table.GetEnumerator()"
                Return Rows.Count
            End Get
        End Property

#End Region 'Proprieta'

#Region " Funzioni e Sub Overrides "

        ''' <summary>
        ''' Clona la tabella (Funzione richiamata internamente)
        ''' </summary>
        ''' <remarks>
        ''' Tale funzione e' ridefinita dalla classe per tenere conto delle variabili della tabella tipizzata
        ''' </remarks>
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the structure without rows. InitVars rebinds the cached column
            ' fields to the clone's columns by name, so the clone's *Column properties return its
            ' own columns.
            Dim cln As _760_338DataTable = CType(MyBase.Clone(), _760_338DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region 'Funzioni e Sub Overrides

#Region " Funzioni e Sub Public "

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the cast succeeds. The returned row is detached until
        ''' Add_760_338Row is called.
        ''' </summary>
        Public Function New_760_338Row() As _760_338Row
            Return CType(NewRow, _760_338Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so it
        ''' leaves no deleted row behind for a later update.
        ''' </summary>
        Public Sub Remove_760_338Row(ByVal row As _760_338Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the constraints. It throws if Sys_NumDic or a key column
        ''' is null, or if the key duplicates an existing row.
        ''' </summary>
        Public Sub Add_760_338Row(ByVal row As _760_338Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the plain Rows enumerator. Its items are typed DataRow objects that can be cast
        ''' to _760_338Row because every row is created by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
#End Region ' Funzioni e Sub Public

#Region " Funzioni e Sub Protected "

        ''' <summary>
        ''' Makes every row the table creates, including rows loaded by Merge or deserialization, an
        ''' instance of _760_338Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_338Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table creates, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_338Row)
        End Function

#End Region 'Funzioni e Sub Protected

#Region " Indici "

        ''' <summary>
        ''' The arguments are matched positionally against the primary key defined in InitClass, in
        ''' the same order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc,
        ''' Sys_Identity.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_338Row
            ' Rows.Find returns Nothing when no row has this exact key combination, so the cast
            ' also yields Nothing.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_338Row)
        End Function

#End Region

    End Class 'Fine _760_338_DataTable

#End Region '_760_338_DataTable

#Region " _760_338_Row "

    ''' <summary>
    ''' Typed row: each property reads or writes one column through the owning table's cached
    ''' DataColumn, passing the column name along to the DataRowBase helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_338Row
        Inherits DataRowBase

#Region " Tabelle "

        ''' <summary>
        ''' Reference to the owning typed table. It is set once in the constructor and used by every
        ''' property to reach that table's column fields.
        ''' </summary>
        Private dt760_338 As _760_338DataTable

#End Region 'Tabelle

#Region " Costruttori "

        ''' <summary>
        ''' Caches the typed table once. Every property of the row reads bridator columns through it, so
        ''' the row must belong to a _760_338DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_338 = CType(Table, _760_338DataTable)
        End Sub

#End Region 'Costruttori

#Region " Proprieta' "

        Public Property FLAG() As String
            Get
                ' Me(column) reads the raw value of the current version. The column's name is
                ' passed to the helper together with the value.
                Return GetFieldString(Me(dt760_338.FLAGColumn), dt760_338.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.FLAGColumn), Value, dt760_338.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_338.DatVarColumn), dt760_338.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.DatVarColumn), Value, dt760_338.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_338.OraVarColumn), dt760_338.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.OraVarColumn), Value, dt760_338.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_338.FlagEditColumn), dt760_338.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.FlagEditColumn), Value, dt760_338.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_338.ChiavePadreDicColumn), dt760_338.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.ChiavePadreDicColumn), Value, dt760_338.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_338.ChiavePadreCustomColumn), dt760_338.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.ChiavePadreCustomColumn), Value, dt760_338.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_338.ChiaveCustomColumn), dt760_338.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.ChiaveCustomColumn), Value, dt760_338.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Int16
            Get
                ' Int16 columns are read through GetFieldShort and Int32 columns through
                ' GetFieldInt. String columns use GetFieldString and Int64 columns use
                ' GetFieldlong.
                Return GetFieldShort(Me(dt760_338.ProvenienzaColumn), dt760_338.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value's text is looked up as a substring of "0|1|2". For example, 1 gives
                ' "1", which is found, so it is stored. 12 gives "12", which does not occur, so it
                ' is rejected, and so is -1.
                If "0|1|2".Contains(Value.ToString) = False Then
                    ' On rejection the message box is shown and Exit Property returns before
                    ' SetField, so the column keeps its current value and the caller receives no
                    ' exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_338", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_338.ProvenienzaColumn), Value, dt760_338.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_338.CalcoloColumn), dt760_338.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test against "0|1". A value of 2, for example, raises the message
                ' box, and the column keeps bridator previous value.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_338", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_338.CalcoloColumn), Value, dt760_338.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_338.CodFisColumn), dt760_338.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.CodFisColumn), Value, dt760_338.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_338.AnnoColumn), dt760_338.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.AnnoColumn), Value, dt760_338.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Int16
            Get
                Return GetFieldShort(Me(dt760_338.TipoColumn), dt760_338.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test against "0|1|2|3". A value of 4 raises the message box, and
                ' the column keeps bridator previous value.
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_338", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_338.TipoColumn), Value, dt760_338.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property TotaleSpesa() As Int64
            Get
                ' The parameterless getter passes False for the third GetFieldlong argument. The
                ' overload below lets the caller pass that flag directly.
                Return GetFieldlong(Me(dt760_338.TotaleSpesaColumn), dt760_338.TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_338.TotaleSpesaColumn), Value, dt760_338.TotaleSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of TotaleSpesa that forwards bolNegative to GetFieldlong unchanged.
        ''' The same pattern is repeated for SpesaSostenuta, Detrazione and ImportoRata.
        ''' </summary>
        Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_338.TotaleSpesaColumn), dt760_338.TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaSostenuta() As Int64
            Get
                Return GetFieldlong(Me(dt760_338.SpesaSostenutaColumn), dt760_338.SpesaSostenutaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_338.SpesaSostenutaColumn), Value, dt760_338.SpesaSostenutaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpesaSostenuta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_338.SpesaSostenutaColumn), dt760_338.SpesaSostenutaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Detrazione() As Int64
            Get
                Return GetFieldlong(Me(dt760_338.DetrazioneColumn), dt760_338.DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_338.DetrazioneColumn), Value, dt760_338.DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_338.DetrazioneColumn), dt760_338.DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumRata() As Int16
            Get
                Return GetFieldShort(Me(dt760_338.NumRataColumn), dt760_338.NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' NumRata is stored without the substring check used for Provenienza, Calcolo and
                ' Tipo, so any Int16 value is passed to SetField.
                SetField(Me(dt760_338.NumRataColumn), Value, dt760_338.NumRataColumn.ColumnName)
            End Set
        End Property

        Public Property ImportoRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_338.ImportoRataColumn), dt760_338.ImportoRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_338.ImportoRataColumn), Value, dt760_338.ImportoRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImportoRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_338.ImportoRataColumn), dt760_338.ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_338.Sys_NumArcColumn), dt760_338.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_338.Sys_NumArcColumn), Value, dt760_338.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Sys_Identity is part of the primary key and is normally filled in by the
                ' autoincrement set up in InitClass.
                Return GetFieldInt(Me(dt760_338.Sys_IdentityColumn), dt760_338.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Setting Sys_Identity on a row already in the table to a value another row has
                ' with the same other key columns breaks the unique key and raises a constraint
                ' error.
                SetField(Me(dt760_338.Sys_IdentityColumn), Value, dt760_338.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_338.Sys_NumDicColumn), dt760_338.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Sys_NumDic has no default, so this setter has to be called before the row is
                ' added, or the add fails on the null check.
                SetField(Me(dt760_338.Sys_NumDicColumn), Value, dt760_338.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region 'Proprieta'

    End Class 'Fine _760_338_Row

#End Region '_760_338_Row

#End Region 'Classes

End Class 'Fine ds760_338
