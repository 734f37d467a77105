' Defines a typed DataSet with one table named "760_383", built with eleven columns, plus the
' typed table and row classes that read and write those columns. A new dataset runs InitClass,
' which builds the table and its columns. A deserialized one rebuilds the table from a stored XML
' schema, merges it in, then binds its fields through InitVars. The dataset caches its table, the
' table caches its DataColumn objects, and each row caches its table, so any path that creates or
' copies the structure must end by rebinding these caches, as both Clone overrides do. Rows the
' table creates come from NewRowFromBuilder, so their properties route through the cached columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_383
    Inherits DataSetBase

    ''' <summary>
    ''' Set by InitClass or InitVars; stays Nothing when no table named "760_383" exists after
    ''' deserialization.
    ''' </summary>
    Private dt760_383 As _760_383DataTable

    Public Sub New()
        InitClass()
    End Sub

#Region "Serialization"
    ''' <summary>
    ''' Runs on deserialization. The schema string stored under "XmlSchema" decides whether the
    ''' structure is rebuilt from XML or built fresh by InitClass. In both cases
    ''' GetSerializationData then loads the serialized data into that structure.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As dataset = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with this exact name is wrapped in the typed class. The wrapper takes
            ' just the name, and its columns arrive through the Merge below, because
            ' MissingSchemaAction.Add adds the columns that the same-named empty table lacks.
            If ds.Tables("760_383") IsNot Nothing Then
                Tables.Add(New _760_383DataTable(ds.Tables("760_383")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Copied from the schema so that constraint checking matches the serialized dataset.
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge, since only then do the typed table's columns exist for its
            ' column fields to bind to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub
#End Region


#Region " Inizializzazione delle variabili "

    ''' <summary>
    ''' With Option Strict Off, the DataTable looked up by name is assigned straight to the typed
    ''' field. The If skips column binding when no table of that name is present, leaving the field
    ''' Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_383 = Tables("760_383")
        If (dt760_383 IsNot Nothing) Then
            dt760_383.InitVars()
        End If
    End Sub

#End Region

#Region " Proprietą che restituiscono le tabelle e i campi della tabella 760_383 "

    ''' <summary>
    ''' Builds the structure for a fresh dataset. The table constructor called here creates the
    ''' columns itself, so no InitVars call is needed on this path.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_383"

        ' With this True, the unique key on the table is checked whenever rows are added or their
        ' key values change.
        Me.EnforceConstraints = True

        dt760_383 = New _760_383DataTable
        Tables.Add(dt760_383)

    End Sub

    ''' <summary>
    ''' Both overrides report that Tables and Relations need no serializing as properties, since the
    ''' constructors rebuild them.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runtime types are compared exactly, so a table whose class only derives from objtype does
    ''' not match. The first match in Tables order is returned, and Nothing when no table matches or
    ''' Tables is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim obj As dataTable
        For Each obj In Tables
            If obj.GetType() = objtype Then
                Return obj
            End If
        Next

        Return Nothing


    End Function

#End Region 'Proprietą che restituiscono le tabelle e i campi della tabella 760_383

#Region "Proprietą pubbliche"

    ''' <summary>
    ''' Returns the cached field, so it is Nothing when InitVars found no table of that name.
    ''' </summary>
    Public ReadOnly Property _760_383() As _760_383DataTable
        Get
            Return dt760_383
        End Get
    End Property
#End Region

#Region "Clonazione"
    Public Overrides Function Clone() As DataSet
        ' The copy's cached table field must point at bridator own Tables collection, so InitVars
        ' rebinds it.
        Dim cln As ds760_383 = CType(MyBase.Clone(), ds760_383)
        cln.InitVars()
        Return cln
    End Function

#End Region


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_383DataTable
        Inherits DataTablebase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiave As DataColumn
        Private dcDescr As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Costruttore, crea tutte le colonne della tabella 760_383
        ''' </summary>
        Friend Sub New()
            ' InitClass runs first to create the columns. The assignments after it set base-class
            ' members that this file does not read.
            MyBase.New("760_383")

            Me.InitClass()

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the source table's name, not its columns or rows, and does not call
        ''' InitClass, so the instance starts with no columns. The dataset's serialization
        ''' constructor fills them by merging and then calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' These are the same five values as in the other constructor, so both paths leave the
            ' base members alike.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#Region " Inizializzazione delle variabili "

        ''' <summary>
        ''' Called by the dataset's InitVars and by Clone once the columns exist. It looks the
        ''' columns up by name, so these names must match those given in InitClass.
        ''' </summary>
        Friend Sub InitVars()

            ' A name missing from Columns leaves bridator field Nothing, and the matching row property
            ' then fails.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiave = Me.Columns("Chiave")
            dcDescr = Me.Columns("Descr")
            dcManuale = Me.Columns("Manuale")
            dcDataVar = Me.Columns("DataVar")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")

        End Sub

#End Region 'Inizializzazione delle variabili

#Region " Creazione struttura della tabella "

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength applies to string columns: assigning a longer value throws, so FLAG
            ' accepts at most one character and a value like "AB" is rejected. The other string
            ' columns follow the same rule with their own limits, for example 60 characters for
            ' Descr.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiave = New DataColumn("Chiave", GetType(String), Nothing, MappingType.Element)
            dcChiave.MaxLength = 2
            ' The "PK" extended property only tags the column. The key actually enforced is the
            ' constraint added at the end of InitClass.
            dcChiave.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiave)

            dcDescr = New DataColumn("Descr", GetType(String), Nothing, MappingType.Element)
            dcDescr.MaxLength = 60
            Me.Columns.Add(dcDescr)

            dcManuale = New DataColumn("Manuale", GetType(String), Nothing, MappingType.Element)
            dcManuale.MaxLength = 1
            Me.Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(String), Nothing, MappingType.Element)
            dcDataVar.MaxLength = 8
            Me.Columns.Add(dcDataVar)

            ' With seed 1 and step 1, the table numbers new rows 1, 2, 3 in creation order.
            ' AllowDBNull False means the column may never hold DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)

            ' With isPrimaryKey True, the constraint becomes the table's primary key over these
            ' four columns, in this order, which FindByKey relies on. Uniqueness is over the
            ' combination: rows with Chiave "AB" and Sys_Identity 1 and 2 may coexist, but a
            ' second row equal in all four values is rejected. Primary-key columns also reject
            ' DBNull.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_383", New DataColumn() {dcChiave, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

#End Region 'Creazione struttura della tabella

#Region " Proprietą pubbliche "

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn FLAG.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn DatVar.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn OraVar.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn FlagEdit.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Chiave.
        ''' </summary>
        Public ReadOnly Property ChiaveColumn() As DataColumn
            Get
                Return dcChiave
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Descr.
        ''' </summary>
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Manuale.
        ''' </summary>
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn DataVar.
        ''' </summary>
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Sys_Identity.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Sys_ProcessId.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        ''' <summary>
        ''' Restituisce l'istanza alla DataColumn Sys_UserNumber.
        ''' </summary>
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index counts positions in Rows from 0 to Count - 1. Outside that range the Rows
        ''' collection throws.
        ''' </summary>
        Public Default ReadOnly Property Items(ByVal index As Integer) As _760_383Row
            Get
                Return CType(Me.Rows(index), _760_383Row)
            End Get
        End Property

#End Region 'Proprietą pubbliche

#Region "Clonazione"
        Public Overrides Function Clone() As DataTable
            ' Rebinds the column fields to the copy's own columns, so bridator row properties do not
            ' read the source table's columns.
            Dim cln As _760_383DataTable = CType(MyBase.Clone(), _760_383DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

        ''' <summary>
        ''' Crea un oggetto appartenente alla classe _760_383Row
        ''' </summary>
        Public Function New_760_383Row() As _760_383Row
            ' NewRow builds the row through NewRowFromBuilder below, so the cast succeeds. The row
            ' stays detached until Add_760_383Row adds it.
            Return CType(Me.NewRow(), _760_383Row)
        End Function

        Public Sub Remove_760_383Row(ByVal row As _760_383Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so the table
            ' keeps no pending delete for it.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_383Row(ByVal row As _760_383Row)
            ' Adding checks the primary-key constraint and throws on a duplicate four-column key
            ' or on a null key column.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as Object, so callers cast each one to _760_383Row.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Ridefinizione della funzione NewRowFromBuilder, utile xchč va a creare una riga di tipo _760_383Row
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is what makes the rows the table creates, through NewRow or when
            ' loading data, instances of _760_383Row.
            Return New _760_383Row(builder)
        End Function

        ''' <summary>
        ''' Ridefinizione della funzione GetRowType, utile xchč restituisce come tipo della riga, _760_383Row 
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the table which type to use when it builds arrays of its rows.
            Return GetType(_760_383Row)
        End Function

        Public Overloads Function FindByKey(ByVal Chiave As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_383Row
            ' The values must come in the constraint's column order. Rows.Find returns Nothing
            ' when no row matches, and the cast then passes Nothing through.
            Return CType(Me.Rows.Find(New Object() {Chiave, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_383Row)
        End Function


    End Class

    ''' <summary>
    ''' Classe che rappresenta la riga contenuta nella tabella 760_383 
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_383Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached by the constructor. Each property reaches its DataColumn through this table
        ''' rather than by looking the column up by name.
        ''' </summary>
        Private dt760_383 As _760_383DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once per row, and every property below reads bridator columns
            ' through it.
            dt760_383 = CType(Me.Table, _760_383DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to a DataRowBase
                ' helper. Each setter does the same with the new value, so every cell access in
                ' this class goes through those helpers.
                Return GetFieldString(Me(dt760_383.FLAGColumn), dt760_383.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.FLAGColumn), Value, dt760_383.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_383.DatVarColumn), dt760_383.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.DatVarColumn), Value, dt760_383.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_383.OraVarColumn), dt760_383.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.OraVarColumn), Value, dt760_383.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_383.FlagEditColumn), dt760_383.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.FlagEditColumn), Value, dt760_383.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property Chiave() As String
            Get
                Return GetFieldString(Me(dt760_383.ChiaveColumn), dt760_383.ChiaveColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.ChiaveColumn), Value, dt760_383.ChiaveColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return GetFieldString(Me(dt760_383.DescrColumn), dt760_383.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.DescrColumn), Value, dt760_383.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return GetFieldString(Me(dt760_383.ManualeColumn), dt760_383.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.ManualeColumn), Value, dt760_383.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(Me(dt760_383.DataVarColumn), dt760_383.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_383.DataVarColumn), Value, dt760_383.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' The Integer columns use GetFieldInt instead of GetFieldString, matching their
                ' declared column type.
                Return GetFieldInt(Me(dt760_383.Sys_IdentityColumn), dt760_383.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is part of the primary key, so while the row is in the table, a
                ' value that makes its four key values equal to another row's is rejected.
                SetField(Me(dt760_383.Sys_IdentityColumn), Value, dt760_383.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_383.Sys_ProcessIdColumn), dt760_383.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_383.Sys_ProcessIdColumn), Value, dt760_383.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_383.Sys_UserNumberColumn), dt760_383.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_383.Sys_UserNumberColumn), Value, dt760_383.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class 'ds760_383
