' Defines a typed ADO.NET DataSet that holds one table named 760_402, plus the typed table and
' typed row classes for it. The DataSet builds the table either in code through InitClass or,
' during deserialization, from a stored XML schema. In both cases InitVars then binds the cached
' table and column fields by name, and every Clone repeats that binding. The table declares
' twenty-six columns, a six-column primary key used by FindByKey and an auto-numbered identity
' column, and it creates _760_402Row instances through NewRowFromBuilder. Each row property reads
' or writes one column through base-class helpers, and Calcolo and Tipo refuse values outside a
' small fixed set.
Option Explicit On

Imports System.Collections
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml


Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets instances go through .NET runtime serialization, which arrives at the
''' protected constructor below. DebuggerStepThrough makes the debugger step over the members of
''' this class instead of into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_402
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _760_402 property. It is set by
    ''' InitClass for a new instance, and by InitVars after deserialization or cloning, because in
    ''' those cases the table object is created somewhere other than InitClass.
    ''' </summary>
    Private dt760_402 As _760_402DataTable
#Region " Costruttori "
    ''' <OverLoads>Interfaccia pubblica del DataSet.</OverLoads>
    Public Sub New()
        ' Builds the schema entirely in code; no data is loaded here.
        InitClass()
    End Sub


    ''' <summary>
    ''' Interfaccia per .NET per la deserializzazione del DataSet.
    ''' </summary>
    ''' <param name="info">Dati seriali.</param>
    ''' <param name="context">Informazioni contestuali sull?origine o la destinazione.</param>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException when the key is absent, so the Else branch runs
        ' only when the stored value itself is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim objds As DataSet = New DataSet()
            ' The schema goes into a temporary DataSet first, so that its table and settings can
            ' be copied into this typed instance instead of plain DataTable objects.
            objds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is added before the Merge below, so Merge finds a table with the
            ' matching name and fills it instead of adding an untyped one. The constructor used
            ' here copies only the name, so the table starts with no columns until Merge adds
            ' them.
            If Not objds.Tables("760_402") Is Nothing Then Me.Tables.Add(New _760_402DataTable(objds.Tables("760_402")))
            Me.DataSetName = objds.DataSetName
            Me.EnforceConstraints = objds.EnforceConstraints
            ' MissingSchemaAction.Add copies into the typed table every column and constraint of
            ' the schema table that it still lacks. False keeps existing values instead of
            ' preserving changes.
            Me.Merge(objds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because the column lookups by name in the table's InitVars find
            ' nothing until Merge has added the columns.
            InitVars()
        Else
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized table contents into the schema built
        ' above, so it must come after both branches.
        GetSerializationData(info, context)
    End Sub
#End Region

#Region " Inizializzazione generale e specifica delle Tabelle del DataSet "
    ''' <summary>Collega le proprità dichiarate con le tabelle e colonne all?interno del DataSet.</summary>
    Friend Sub InitVars()
        ' The lookup is by name, so if no table called 760_402 exists the field becomes Nothing,
        ' and the _760_402 property then returns Nothing.
        dt760_402 = CType(Me.Tables("760_402"), _760_402DataTable)
        If dt760_402 IsNot Nothing Then dt760_402.InitVars()
    End Sub
    ''' <summary>Definizione generale del DataSet.</summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_402"
        ' With constraints enforced, the primary-key constraint built in the table's InitClass
        ' rejects duplicate keys as rows are added.
        Me.EnforceConstraints = True

        ' This table constructor runs the table's own InitClass, so the columns and key exist
        ' before the table joins the collection.
        dt760_402 = New _760_402DataTable()
        Me.Tables.Add(dt760_402)
    End Sub
#End Region

#Region " Funzioni utili per la gestione del DataSet "
    ''' <dato nome="ShouldSerializeTables">
    ''' Nasconde facoltativamente le proprietà Tables nel Property Browser.
    ''' </dato>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the designer serializer and the Property Browser to treat the
        ' Tables collection as already at its default, because InitClass recreates it.
        Return False
    End Function

    ''' <dato nome="ShouldSerializeRelations">
    ''' Nasconde facoltativamente le proprietà Relations nel Property Browser.
    ''' </dato>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same treatment for Relations; no relation is defined in this DataSet.
        Return False
    End Function

    ''' <summary>
    ''' Looks for a table whose runtime type is exactly objtype; a subclass or base type of objtype
    ''' does not match. With a single table, only GetType(_760_402DataTable) finds anything. A
    ''' Nothing argument never equals a type, so it yields Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each objtable As DataTable In Me.Tables
            If Object.Equals(objtable.GetType(), objtype) Then
                ' Returning a DataTable where DataTableBase is declared relies on an implicit
                ' conversion. A matching table that did not derive from DataTableBase would raise
                ' InvalidCastException here.
                Return objtable
            End If
        Next

        ' Reached when no table matches, including when the collection is empty.
        Return Nothing

    End Function

#End Region

#Region " Proprietà di accesso a tabelle/viste mediante indice numerico "
    ''' <summary>
    ''' Returns the field cached by InitClass or InitVars, not a fresh lookup in Tables.
    ''' </summary>
    Public ReadOnly Property _760_402() As _760_402DataTable
        Get
            Return dt760_402
        End Get
    End Property
#End Region

#Region " Clonazione del DataSet "
    ''' <summary>Clona la struttura e il contenuto del DataSet.</summary>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone creates an instance of the runtime type, so the cast to ds760_402 holds
        ' and the copy has the schema but no rows.
        Dim cln As ds760_402 = CType(MyBase.Clone, ds760_402)
        ' Points the clone's cached field at the table its own Tables collection holds, so the
        ' _760_402 property of the clone does not reach a table that belongs to another instance.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Tabella 760_402 "
    ''' <summary>Rappresenta la tabella 760_402.</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_402DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, assigned in InitClass for a new table and looked up
        ''' again by name in InitVars. The row class reads every value through these fields via the
        ''' public ...Column properties.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcDenomCli As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds the full column set and key; used when the DataSet creates its schema in code.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_402")
            InitClass()
            ' Both constructors assign the same five base-class settings, so a table rebuilt from
            ' a schema during deserialization carries the same values as one built in code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Takes only the name of the given table. Columns come later from DataSet.Merge, and
        ''' InitVars must run afterwards to fill the column fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
#Region " Inizializzazione generale e specifica delle Colonne della tabella "
        ''' <summary>Collega le proprità dichiarate con le tabelle e colonne all'interno del DataSet.</summary>
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for an unknown name, so any column absent from
            ' the schema leaves its field Nothing. The row accessor for that column then fails
            ' when used.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiavePadreMov = Me.Columns("ChiavePadreMov")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCalcolo = Me.Columns("Calcolo")
            dcDenomDip = Me.Columns("DenomDip")
            dcDatPart = Me.Columns("DatPart")
            dcDatArr = Me.Columns("DatArr")
            dcNumGG = Me.Columns("NumGG")
            dcEstremiDoc = Me.Columns("EstremiDoc")
            dcDenomCli = Me.Columns("DenomCli")
            dcCodComDest = Me.Columns("CodComDest")
            dcComDest = Me.Columns("ComDest")
            dcProDest = Me.Columns("ProDest")
            dcCapDest = Me.Columns("CapDest")
            dcIndDest = Me.Columns("IndDest")
            dcTipo = Me.Columns("Tipo")
            dcProvenienza = Me.Columns("Provenienza")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>Definizione generale della tabella.</summary>
        Private Sub InitClass()
            ' MaxLength is enforced on String columns: assigning a longer value raises an
            ' ArgumentException. For example, a two-character value in FLAG fails because the
            ' limit is 1.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK flag is an extended property; it travels with the column through Clone and
            ' through XML schema output, but does not by itself create a key.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Int16 column; the Calcolo row property accepts only 0 or 1 for it.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomDip.MaxLength = 60
            ' DenomDip carries the PK extended property but is not among the key columns of the
            ' constraint at the end of InitClass.
            dcDenomDip.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDenomDip)
            dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPart.MaxLength = 8
            Me.Columns.Add(dcDatPart)
            dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatArr.MaxLength = 8
            Me.Columns.Add(dcDatArr)
            ' Int16 column with no range check in its row setter; any Short is stored.
            dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGG)
            dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEstremiDoc.MaxLength = 10
            Me.Columns.Add(dcEstremiDoc)
            dcDenomCli = New DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomCli.MaxLength = 60
            Me.Columns.Add(dcDenomCli)
            dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComDest.MaxLength = 4
            Me.Columns.Add(dcCodComDest)
            dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDest.MaxLength = 28
            Me.Columns.Add(dcComDest)
            dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDest.MaxLength = 2
            Me.Columns.Add(dcProDest)
            dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDest.MaxLength = 5
            Me.Columns.Add(dcCapDest)
            dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDest.MaxLength = 30
            Me.Columns.Add(dcIndDest)
            ' Int16 column; the Tipo row property accepts only 0, 1 or 2.
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipo)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row takes the next number from the column's counter: with seed 1 and step
            ' 1, rows built in a fresh table get 1, 2, 3 and so on.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value is given, so a new row holds DBNull here and must receive a
            ' Sys_NumDic before it is added to the table, or the add raises
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The True argument makes these six columns the table's PrimaryKey. FindByKey needs
            ' this key for Rows.Find, the key columns refuse DBNull, and adding a row whose six
            ' values repeat an existing row raises ConstraintException. The column order here
            ' fixes the order of the values FindByKey passes.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_402", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub


#End Region


#Region "Proprietà colonne"
        ''' <summary>
        ''' Each ...Column property exposes the cached DataColumn. Row accessors index by these
        ''' objects rather than by name, and reading the column name from them keeps getter and
        ''' setter on the same column.
        ''' </summary>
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property
        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property
        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property
        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property
        Public ReadOnly Property DenomCliColumn() As DataColumn
            Get
                Return dcDenomCli
            End Get
        End Property
        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property
        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property
        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property
        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property
        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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

#Region " Proprietà di accesso a tabelle/viste mediante indice numerico "
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs, so it can exceed the
        ''' number of rows still readable.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_402Row
            Get
                ' The cast always holds for rows of this table because NewRowFromBuilder creates
                ' _760_402Row. An index outside 0 to Count - 1 raises IndexOutOfRangeException.
                Return CType(Rows(index), _760_402Row)
            End Get
        End Property
#End Region

#Region " Clonazione della struttura della Tabella "
        ''' <summary>Clona la struttura della Tabella.</summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the structure only; InitVars then binds the clone's fields to
            ' its own columns, otherwise they would still refer to the source table's columns or
            ' stay Nothing.
            Dim cln As _760_402DataTable = CType(MyBase.Clone, _760_402DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region


        Public Function New_760_402Row() As _760_402Row
            ' The row is detached: it has the table's schema and its Sys_Identity number but
            ' belongs to no collection until Add_760_402Row is called.
            Return CType(NewRow(), _760_402Row)
        End Function

        Public Sub Remove_760_402Row(ByVal row As _760_402Row)
            ' DataRowCollection.Remove takes the row out at once, as Delete followed by
            ' AcceptChanges would. No Deleted row stays behind for code that saves pending
            ' changes.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_402Row(ByVal row As _760_402Row)
            ' Rows.Add checks MaxLength, nullability and the primary key here; a failure raises an
            ' exception and the row stays detached.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the row collection, so For Each over the table yields _760_402Row objects
            ' typed as Object.
            Return Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this from NewRow and whenever it builds rows internally, which is
            ' why every row of this table can be cast to _760_402Row.
            Return New _760_402Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it allocates row arrays, such as the result of Select,
            ' so those arrays hold _760_402Row elements.
            Return GetType(_760_402Row)
        End Function
        Public Function FindByKey(ChiavePadreDic as String, ChiavePadreCustom as String, ChiavePadreMov as String, ChiaveCustom as String, ChiaveMov as String, Sys_NumArc as String) As _760_402Row
            ' The six values must follow the key order of the constraint in InitClass. For
            ' example, swapping ChiaveCustom and ChiaveMov searches for a different key. Find
            ' returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_402Row)
        End Function
    End Class

    ''' <summary>Rappresenta il DataRow della tabella 760_402.</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_402Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cast once in the constructor; every property below reaches its column
        ''' through it.
        ''' </summary>
        Private dt760_402 As _760_402DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cached once per row, so every accessor reads bridator column objects from the table that
            ' created the row.
            dt760_402 = CType(Me.Table, _760_402DataTable)
        End Sub
#Region "Proprietà colonne"
        Public Property FLAG() As String
            Get
                ' Me(column) reads the current version of the field. On a row marked Deleted this
                ' raises DeletedRowInaccessibleException before the helper is called. The
                ' base-class helper receives the raw value and the column name and returns the
                ' typed result.
                Return GetFieldString(Me(dt760_402.FLAGColumn), dt760_402.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the field's present value, not a reference to the cell,
                ' together with the new value and the column name. Which of them it writes is
                ' decided by that base-class helper.
                SetField(Me(dt760_402.FLAGColumn), Value, dt760_402.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_402.DatVarColumn), dt760_402.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.DatVarColumn), Value, dt760_402.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_402.OraVarColumn), dt760_402.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.OraVarColumn), Value, dt760_402.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_402.FlagEditColumn), dt760_402.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.FlagEditColumn), Value, dt760_402.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_402.ChiavePadreDicColumn), dt760_402.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ChiavePadreDicColumn), Value, dt760_402.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_402.ChiavePadreCustomColumn), dt760_402.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ChiavePadreCustomColumn), Value, dt760_402.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_402.ChiavePadreMovColumn), dt760_402.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ChiavePadreMovColumn), Value, dt760_402.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_402.ChiaveCustomColumn), dt760_402.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ChiaveCustomColumn), Value, dt760_402.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_402.ChiaveMovColumn), dt760_402.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ChiaveMovColumn), Value, dt760_402.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                ' Reading goes through the Int16 helper; only writing is checked against the
                ' allowed set.
                Return GetFieldShort(Me(dt760_402.CalcoloColumn), dt760_402.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the value's text, so only 0 and 1 pass. Any
                ' other value shows a message box and returns without storing anything. The field
                ' keeps bridator previous value and no exception is raised, so a caller cannot tell
                ' from the call itself that the value was refused.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_402", Value.ToString))
                Else
                    SetField(Me(dt760_402.CalcoloColumn), Value, dt760_402.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property DenomDip() As String
            Get
                Return GetFieldString(Me(dt760_402.DenomDipColumn), dt760_402.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.DenomDipColumn), Value, dt760_402.DenomDipColumn.ColumnName)
            End Set
        End Property
        Public Property DatPart() As String
            Get
                Return GetFieldString(Me(dt760_402.DatPartColumn), dt760_402.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.DatPartColumn), Value, dt760_402.DatPartColumn.ColumnName)
            End Set
        End Property
        Public Property DatArr() As String
            Get
                Return GetFieldString(Me(dt760_402.DatArrColumn), dt760_402.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.DatArrColumn), Value, dt760_402.DatArrColumn.ColumnName)
            End Set
        End Property
        Public Property NumGG() As Short
            Get
                Return GetFieldShort(Me(dt760_402.NumGGColumn), dt760_402.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' Unlike Calcolo and Tipo, this setter checks no allowed set before storing.
                SetField(Me(dt760_402.NumGGColumn), Value, dt760_402.NumGGColumn.ColumnName)

            End Set
        End Property
        Public Property EstremiDoc() As String
            Get
                Return GetFieldString(Me(dt760_402.EstremiDocColumn), dt760_402.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.EstremiDocColumn), Value, dt760_402.EstremiDocColumn.ColumnName)
            End Set
        End Property
        Public Property DenomCli() As String
            Get
                Return GetFieldString(Me(dt760_402.DenomCliColumn), dt760_402.DenomCliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.DenomCliColumn), Value, dt760_402.DenomCliColumn.ColumnName)
            End Set
        End Property
        Public Property CodComDest() As String
            Get
                Return GetFieldString(Me(dt760_402.CodComDestColumn), dt760_402.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.CodComDestColumn), Value, dt760_402.CodComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ComDest() As String
            Get
                Return GetFieldString(Me(dt760_402.ComDestColumn), dt760_402.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ComDestColumn), Value, dt760_402.ComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ProDest() As String
            Get
                Return GetFieldString(Me(dt760_402.ProDestColumn), dt760_402.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.ProDestColumn), Value, dt760_402.ProDestColumn.ColumnName)
            End Set
        End Property
        Public Property CapDest() As String
            Get
                Return GetFieldString(Me(dt760_402.CapDestColumn), dt760_402.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.CapDestColumn), Value, dt760_402.CapDestColumn.ColumnName)
            End Set
        End Property
        Public Property IndDest() As String
            Get
                Return GetFieldString(Me(dt760_402.IndDestColumn), dt760_402.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.IndDestColumn), Value, dt760_402.IndDestColumn.ColumnName)
            End Set
        End Property
        Public Property Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_402.TipoColumn), dt760_402.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as Calcolo, allowing 0, 1 and 2. A value such as 3 or -1
                ' only produces the message, and the field keeps bridator old value.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_402", Value.ToString))
                Else
                    SetField(Me(dt760_402.TipoColumn), Value, dt760_402.TipoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt760_402.ProvenienzaColumn), dt760_402.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' No allowed-value check here either; any Short reaches SetField.
                SetField(Me(dt760_402.ProvenienzaColumn), Value, dt760_402.ProvenienzaColumn.ColumnName)

            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_402.Sys_NumArcColumn), dt760_402.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_402.Sys_NumArcColumn), Value, dt760_402.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_402.Sys_IdentityColumn), dt760_402.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' AutoIncrement does not block explicit assignment, so this setter can overwrite
                ' the number the row received from the column counter.
                SetField(Me(dt760_402.Sys_IdentityColumn), Value, dt760_402.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_402.Sys_NumDicColumn), dt760_402.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Setting this before adding the row is needed because the column refuses DBNull.
                SetField(Me(dt760_402.Sys_NumDicColumn), Value, dt760_402.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region


End Class
