Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set with the single table "760_013". It is built fresh by InitClass, or rebuilt from
''' the schema saved when it was serialized.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_013
    Inherits DataSetBase
    Private dt760_013 As _760_013DataTable
    '
    '
    ' *** COSTRUTTORE DEL DATASET
    Public Sub New()
        MyBase.New()

        Call InitClass()
    End Sub
    '
    '
    ' *** COSTRUTTORE DEL DATASET
    ' --- tratta la serializzazione e deserializzazione del dataset.
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' --- Legge la stringa che definisce lo "Schema".
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))

        ' --- Determina se lo schema della precedente versione e' differente da lo schema di questa versione.
        If Not strSchema Is Nothing Then
            ' This is a temporary set that holds only the stored schema. The current set is
            ' rebuilt from it.
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))


            ' *** "Importa" gli schemi standard ed "estesi" delle versioni precedenti. Qualunque sia lo "Schema" della versione precedente, 
            ' *** i campi vengono "aggiunti" nello schema corrente (che puo' contenere campi aggiunti).
            If Not ds.Tables("760_013") Is Nothing Then Me.Tables.Add(New _760_013DataTable(ds.Tables("760_013")))

            ' These are copied from the stored schema because InitClass, which would set them, is
            ' not run on this path.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' *** "Lega" lo schema della versione attuale con lo schema della versione precedente.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' *** Effettua il "Binding" tra le variabili "Membro" e le tabelle associate. 
            ' *** N.B. Questa funzione e' da invocare solo dopo aver definito l'intero schema e le relazioni tabellari.
            Call InitVars()
        Else
            ' With no stored schema, the current definition is built instead.
            Call InitClass()
        End If

        ' *** Legge tutti i dati del dataset serializzati.
        Call GetSerializationData(info, context)
    End Sub
    '
    '
    ' *** Lega i campi di "WorkDataSet" alle variabili globali.
    Friend Sub InitVars()
        dt760_013 = CType(Me.Tables("760_013"), _760_013DataTable)


        'Inizializza le tabelle.
        If Not (dt760_013 Is Nothing) Then dt760_013.InitVars()

    End Sub
    '
    '
    ' *** Inizializza la classe (lo schema del dataset).
    Private Sub InitClass()
        ' --- Principali impostazioni del dataset.
        DataSetName = "ds760_013"
        ' With constraints enforced, adding a row whose five key values duplicate an existing row
        ' throws ConstraintException.
        EnforceConstraints = True


        ' *** Tabella "760_013".
        dt760_013 = New _760_013DataTable()
        Me.Tables.Add(dt760_013)

    End Sub
    '
    '
    ' *** Evita che "Table" venga serializzata automaticamente nello Schema XML.
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Tables are not serialized through this property. They are recreated by InitClass or from
        ' the stored schema in the deserialization constructor.
        Return False
    End Function
    '
    '
    ' *** Evita che "Relations" venga serializzata automaticamente nello Schema XML.
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    '
    '
    ' *** Restituisce la "datatable" il cui schema corrisponde al "type" specificato come parametro.
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtable As DataTable

        For Each objtable In Me.Tables
            ' Only an exact type match counts; a derived table type is not matched. The function
            ' returns Nothing when no table has that type.
            If Object.Equals(objtable.GetType(), objtype) Then Return objtable
        Next

        Return Nothing
    End Function
    '
    ' *** Tabella: "760_013".
    Public ReadOnly Property _760_013() As _760_013DataTable
        Get
            ' This is Nothing when the set was rebuilt from a schema without the "760_013" table.
            Return dt760_013
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema but not the typed fields. InitVars rebinds them to the
        ' clone's own table, so the clone does not point at this set's table.
        Dim cln As ds760_013 = CType(MyBase.Clone, ds760_013)

        cln.InitVars()

        Return cln
    End Function
    '
    '
    ' *** Schema della tabella: "760_013".
    <DebuggerStepThrough()> _
    Public Class _760_013DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' The column fields are set by InitClass on a new table, or by InitVars after a merge or a
        ''' clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR02_Tipo As DataColumn
        Private dcTR02_ReddRat As DataColumn
        Private dcTR02_ReddRatTrust As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Both constructors set the same values; keep them in step.
        ''' </summary>
        Friend Sub New()
            MyBase.new("760_013")
            Call InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
            '
        End Sub

        ''' <summary>
        ''' This constructor does not run InitClass, so the table starts without the columns defined
        ''' there; they arrive through the Merge in the deserialization constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.new(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
            '
        End Sub
        '
        '
        ' *** Lega i campi delle tabelle alle variabili globali.
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name the schema lacks. The matching row property
            ' then throws NullReferenceException, because it reads ColumnName from that field.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcTR02_Tipo = MyBase.Columns("TR02_Tipo")
            dcTR02_ReddRat = MyBase.Columns("TR02_ReddRat")
            dcTR02_ReddRatTrust = MyBase.Columns("TR02_ReddRatTrust")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            '
        End Sub
        '
        '
        ' *** Inizializza la classe (lo schema della tabella).
        Private Sub InitClass()
            '
            ' *** Inizializzazione delle colonne.
            ' ---
            ' *** Impostazione colonna: "FLAG"
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' Assigning a longer string to a column with MaxLength throws ArgumentException. The
            ' same holds for the other string columns.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            '   
            ' ---
            ' *** Impostazione colonna: "DatVar"
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            '   
            ' ---
            ' *** Impostazione colonna: "OraVar"
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            '   
            ' ---
            ' *** Impostazione colonna: "FlagEdit"
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            '   
            ' ---
            ' *** Impostazione colonna: "ChiavePadreDic"
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" only tags the column. The real key is the UniqueConstraint added at the end of
            ' InitClass with isPrimaryKey True. It spans this column, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            '   
            ' ---
            ' *** Impostazione colonna: "ChiavePadreCustom"
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            '   
            ' ---
            ' *** Impostazione colonna: "ChiaveCustom"
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            '   
            ' ---
            ' *** Impostazione colonna: "TR02_Tipo"
            dcTR02_Tipo = New DataColumn("TR02_Tipo", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTR02_Tipo)
            '   
            ' ---
            ' *** Impostazione colonna: "TR02_ReddRat"
            dcTR02_ReddRat = New DataColumn("TR02_ReddRat", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTR02_ReddRat)
            '   
            ' ---
            ' *** Impostazione colonna: "TR02_ReddRatTrust"
            dcTR02_ReddRatTrust = New DataColumn("TR02_ReddRatTrust", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcTR02_ReddRatTrust)
            '   
            ' ---
            ' *** Impostazione colonna: "Sys_NumArc"
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            '   
            ' ---
            ' *** Impostazione colonna: "Sys_Identity"
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' New rows are numbered 1, 2, 3 and so on. Because Sys_Identity is part of the key,
            ' rows that share the other four key values stay distinct.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            '   
            ' ---
            ' *** Impostazione colonna: "Sys_NumDic"
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' There is no default value. A row left with a null here is refused with
            ' NoNullAllowedException when it is added to the table.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            '   
            '
            ' *** Impostazione delle chiavi e degli indici (se presenti).
            Constraints.Add(New UniqueConstraint("Uqc760_013", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
            '
        End Sub
        '
        '
        ' *** Colonna "FLAG"
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        '
        '
        ' *** Colonna "DatVar"
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        '
        '
        ' *** Colonna "OraVar"
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        '
        '
        ' *** Colonna "FlagEdit"
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        '
        '
        ' *** Colonna "ChiavePadreDic"
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        '
        '
        ' *** Colonna "ChiavePadreCustom"
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        '
        '
        ' *** Colonna "ChiaveCustom"
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        '
        '
        ' *** Colonna "TR02_Tipo"
        Public ReadOnly Property TR02_TipoColumn() As DataColumn
            Get
                Return Me.dcTR02_Tipo
            End Get
        End Property
        '
        '
        ' *** Colonna "TR02_ReddRat"
        Public ReadOnly Property TR02_ReddRatColumn() As DataColumn
            Get
                Return Me.dcTR02_ReddRat
            End Get
        End Property
        '
        '
        ' *** Colonna "TR02_ReddRatTrust"
        Public ReadOnly Property TR02_ReddRatTrustColumn() As DataColumn
            Get
                Return Me.dcTR02_ReddRatTrust
            End Get
        End Property
        '
        '
        ' *** Colonna "Sys_NumArc"
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        '
        '
        ' *** Colonna "Sys_Identity"
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        '
        '
        ' *** Colonna "Sys_NumDic"
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        '
        '
        ' *** Proprieta' "Count".
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count()
            End Get
        End Property
        '
        '
        ' *** Enumeratore.
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_013Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), _760_013Row)
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the columns but not the typed column fields. InitVars rebinds
            ' those fields to the clone's columns.
            Dim cln As _760_013DataTable = CType(MyBase.Clone, _760_013DataTable)

            cln.InitVars()

            Return cln
        End Function
        '
        '
        ' *** NewRow: alloca il tracciato record: "760_013".
        Public Function New_760_013Row() As _760_013Row
            Return CType(Me.NewRow, _760_013Row)
        End Function
        '
        '
        ' *** RemoveRow: cancella la riga dalla tabella.
        Public Sub Remove_760_013Row(ByVal row As _760_013Row)
            ' Rows.Remove drops the row at once instead of marking it Deleted. An update driven by
            ' row states therefore sees no deletion for it.
            Me.Rows.Remove(row)
        End Sub
        '
        '
        ' *** AddRow: aggiunge alla tabella un nuovo tracciato record.
        Public Sub Add_760_013Row(ByVal row As _760_013Row)
            Me.Rows.Add(row)
        End Sub
        '
        '
        ' *** GetEnumerator: restituisce l'enumeratore della collection.
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows come back typed as _760_013Row. Adding or removing rows while enumerating
            ' throws InvalidOperationException.
            Return Me.Rows.GetEnumerator()
        End Function
        '
        '
        ' *** NewRowFromBuilder: ritorna un nuovo tracciato di tipo DataRow.
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates, including rows from NewRow and from a merge, is a
            ' _760_013Row. The casts in Item and New_760_013Row rely on this.
            Return New _760_013Row(builder)
        End Function
        '
        '
        ' *** GetRowType: serve a stabilire il tipo fisico del tracciato record da restituire al chiamante.
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_013Row)
        End Function
        '
        '
        ' *** FindByKey: ritorna un tracciato a seconda della chiave.
        ' --- Chiave primaria della tabella
        Public Function FindByKey(ByVal ChiavePadreDic As String _
                                  , ByVal ChiavePadreCustom As String _
                                  , ByVal ChiaveCustom As String _
                                  , ByVal Sys_NumArc As String _
                                  , ByVal Sys_Identity As Integer _
                                   ) As _760_013Row
            ' The values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc, Sys_Identity. The result is Nothing when no row matches.
            ' Find throws MissingPrimaryKeyException if the table carries no primary key.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_013Row)
        End Function
        '
        '
        ' *** Fine della dichiarazione della tabella: "760_013".
    End Class
    '
    '
    ' *** Classe che definisce il tracciato record della tabella: "760_013".
    <DebuggerStepThrough()> _
    Public Class _760_013Row
        Inherits DataRowBase
        Private dt760_013 As _760_013DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The row reads all bridator columns through this cached table. The table's column fields
            ' must therefore be bound before any row property is used.
            dt760_013 = CType(Me.Table, _760_013DataTable)
        End Sub
        '
        '
        ' *** FLAG: Codice dell'azione da effettuare in fase di aggiornamento
        ' *** STRINGA - LUNGHEZZA MASSIMA: 1
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_013.FLAGColumn), dt760_013.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.FLAGColumn), Value, dt760_013.FLAGColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** DatVar: Data di riferimento per il dataView
        ' *** STRINGA - LUNGHEZZA MASSIMA: 6
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_013.DatVarColumn), dt760_013.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.DatVarColumn), Value, dt760_013.DatVarColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** OraVar: Ora di riferimento per il dataView
        ' *** STRINGA - LUNGHEZZA MASSIMA: 4
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_013.OraVarColumn), dt760_013.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.OraVarColumn), Value, dt760_013.OraVarColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** FlagEdit: Flag che specifica se esiste un programma EDD di gestione dati della tabella
        ' *** STRINGA - LUNGHEZZA MASSIMA: 1
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_013.FlagEditColumn), dt760_013.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.FlagEditColumn), Value, dt760_013.FlagEditColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** ChiavePadreDic: Chiave Padre Dicitura
        ' *** STRINGA - LUNGHEZZA MASSIMA: 4
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_013.ChiavePadreDicColumn), dt760_013.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.ChiavePadreDicColumn), Value, dt760_013.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** ChiavePadreCustom: Chiave padre file custom
        ' *** STRINGA - LUNGHEZZA MASSIMA: 3
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_013.ChiavePadreCustomColumn), dt760_013.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.ChiavePadreCustomColumn), Value, dt760_013.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** ChiaveCustom: Chiave file custom
        ' *** STRINGA - LUNGHEZZA MASSIMA: 3
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_013.ChiaveCustomColumn), dt760_013.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.ChiaveCustomColumn), Value, dt760_013.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** TR02_Tipo: Tipo
        ' --- "Sub-tipi (TR01_Gruppo/TR01_Tipo) + 
        ' --- "Sotto-tabelle" (TR02_Tipo) in "TR01". Occore definire la posizione all'interno del dataset
        ' *** INTERO CORTO
        Public Property TR02_Tipo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_013.TR02_TipoColumn), dt760_013.TR02_TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0, 1, 2 and 3 pass this substring test. The text of any other Short, such
                ' as "12" or "-1", does not appear in "0|1|2|3".
                If "0|1|2|3".Contains(Value.ToString) Then
                    SetField(Me(dt760_013.TR02_TipoColumn), Value, dt760_013.TR02_TipoColumn.ColumnName)
                Else
                    ' A rejected value is not stored: the column keeps bridator previous value, a
                    ' message box is shown, and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR02_Tipo della tabella 760_013", Value.ToString))
                End If
            End Set
        End Property
        '
        '
        ' *** TR02_ReddRat: Reddito Catastale
        ' --- "Reddito catastale o reddito di bilancio
        ' *** INTERO LUNGO
        Public Property TR02_ReddRat() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_013.TR02_ReddRatColumn), dt760_013.TR02_ReddRatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_013.TR02_ReddRatColumn), Value, dt760_013.TR02_ReddRatColumn.ColumnName)
            End Set
        End Property
        '
        ' *** Valore in formato neogativo "Per la stampa".
        Public ReadOnly Property TR02_ReddRat(ByVal bolNegative As Boolean) As Long
            Get
                ' The plain TR02_ReddRat property passes False here. Only this overload lets the
                ' caller choose the sign handling.
                Return Me.GetFieldlong(Me(dt760_013.TR02_ReddRatColumn), dt760_013.TR02_ReddRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        '
        ' *** TR02_ReddRatTrust: Reddito Catastale
        ' *** INTERO LUNGO
        Public Property TR02_ReddRatTrust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_013.TR02_ReddRatTrustColumn), dt760_013.TR02_ReddRatTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_013.TR02_ReddRatTrustColumn), Value, dt760_013.TR02_ReddRatTrustColumn.ColumnName)
            End Set
        End Property
        '
        ' *** Valore in formato neogativo "Per la stampa".
        Public ReadOnly Property TR02_ReddRatTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_013.TR02_ReddRatTrustColumn), dt760_013.TR02_ReddRatTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        '
        ' *** Sys_NumArc: Numero del file di origine
        ' --- "Numero identificativo dell'archivio di appartenenza"
        ' *** STRINGA - LUNGHEZZA MASSIMA: 3
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_013.Sys_NumArcColumn), dt760_013.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_013.Sys_NumArcColumn), Value, dt760_013.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** Sys_Identity: Identificativo progressivo
        ' *** INTERO
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_013.Sys_IdentityColumn), dt760_013.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_013.Sys_IdentityColumn), Value, dt760_013.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** Sys_NumDic: Identificativo dell'archivio di memoria
        ' *** INTERO
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_013.Sys_NumDicColumn), dt760_013.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_013.Sys_NumDicColumn), Value, dt760_013.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        '
        '
        ' *** Fine della dichiarazione del tracciato record: "760_013".
    End Class
    '
    ' *** Fine della dichiarazione dei tracciati e delle tabelle del dataset.
End Class
