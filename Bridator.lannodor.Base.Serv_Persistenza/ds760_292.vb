' Defines a typed DataSet with one table named 760_292, plus the typed table and row classes that
' read and write its sixteen columns: thirteen length-limited strings, one Int64 and two Int32
' system columns. The parameterless constructor builds the table and its columns directly. The
' deserialization constructor instead rebuilds them from an XML schema and a Merge, then calls
' InitVars. The dataset caches its table in a field, and the table caches each DataColumn in a
' field. InitVars must run again whenever the table or its columns are recreated (schema merge,
' Clone), so that these fields point at the live objects. Rows read through those cached columns,
' and FindByKey searches on the five-column primary key set up in the table's InitClass.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Diagnostics
Imports System.ComponentModel

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_292
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _760_292 property; InitClass
    ''' sets it, and InitVars resets it after deserialization or cloning.
    ''' </summary>
    Dim dt760_292 As _760_292DataTable
    ' *****************************************************
    '  costruttore
    '*****************************************************
    Public Sub New()
        MyBase.New()

        ' Creates the table with its full column set, so a new instance is usable without any
        ' schema.
        InitClass()

    End Sub

    '*****************************************************
    '  costruttore usato da serializzazione
    '*****************************************************
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' The schema travels as an XML string under the "XmlSchema" key; when it is present, it
        ' drives how the tables are rebuilt below.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (strSchema) Is Nothing Then
            Dim ds As New System.Data.DataSet()

            ' Reading the schema into a scratch DataSet gives the table, column and constraint
            ' definitions without any data, ready to be merged into this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table must be added before the Merge below, so the merge fills this table
            ' by bridator matching name rather than creating a plain DataTable. This constructor
            ' overload copies only the table name. The columns arrive with the Merge.
            If Not (ds.Tables("760_292") Is Nothing) Then Me.Tables.Add(New _760_292DataTable(ds.Tables("760_292")))

            ' Name and constraint setting come from the serialized schema, not from the defaults
            ' in InitClass.
            Me.DataSetName = ds.DataSetName

            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add lets the merge create every column the schema defines on the
            ' typed table added above, which was created with none.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge: the columns only exist now, so the cached table and column
            ' fields can be bound by name. If the schema held no 760_292 table, the lookup yields
            ' Nothing and the guard in InitVars skips the column binding.
            InitVars()

        Else

            ' Without a schema, the instance is built the same way as with the public constructor.
            InitClass()

        End If

        ' Runs on both branches, after the tables exist.
        GetSerializationData(info, context)

    End Sub
    '*****************************************************
    'Inizializzazione variabili
    '*****************************************************
    Friend Overloads Sub InitVars()

        ' Looks the table up by name rather than keeping a reference, so it finds whichever
        ' instance the merge or clone placed in the collection.
        dt760_292 = Me.Tables("760_292")

        ' Also rebinds the table's column fields; skipped when no table of that name exists.
        If Not (dt760_292) Is Nothing Then dt760_292.InitVars()

    End Sub
    '*****************************************************
    '  metodo Inizializzazione class
    '*****************************************************
    Private Sub InitClass()

        Me.DataSetName = "ds760_292"
        ' With constraints enforced, the unique/primary key constraint and the non-null and
        ' MaxLength column rules are checked as rows are added or changed.
        EnforceConstraints = True
        dt760_292 = New _760_292DataTable
        ' The field is assigned before the add, so the _760_292 property works as soon as the
        ' constructor returns.
        Me.Tables.Add(dt760_292)

    End Sub
    '*****************************************************
    '  metodo che rende che le tabelle non vengano serializzate
    '*****************************************************
    Protected Overrides Function ShouldSerializeTables() As Boolean

        ' Returning False keeps the Tables collection out of the framework's property-by-property
        ' serialization; the table is rebuilt from the schema and InitClass instead.
        Return False

    End Function
    '*****************************************************
    '  metodo che rende che le relazioni non vengano serializzate
    '*****************************************************
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        ' Same as ShouldSerializeTables, for the Relations collection; this dataset defines no
        ' relations.
        Return False

    End Function
    ' funzioni di estrazione DataTable

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim objTable As DataTable

        ' Linear scan over all tables; with the single table built here this is at most one
        ' comparison.
        For Each objTable In Me.Tables

            ' Compares exact runtime types with Is, so a table whose class derives from objtype
            ' does not match; the first exact match is returned.
            If objTable.GetType Is objtype Then Return objTable

        Next

        ' Nothing when no table has exactly that type.
        Return Nothing

    End Function

    '*****************************************************
    ' proprieta tabella 760_292
    '*****************************************************
    Public ReadOnly Property _760_292() As _760_292DataTable
        Get

            ' Returns the cached field, which is only current after InitClass or InitVars has run;
            ' Nothing if the deserialized schema had no 760_292 table.
            Return dt760_292

        End Get
    End Property
    '*****************************************************
    ' metodo clone
    '*****************************************************
    Public Overrides Function Clone() As System.Data.DataSet

        Dim objClone As ds760_292

        ' The base Clone copies the structure into a new ds760_292 instance without any rows.
        objClone = CType(MyBase.Clone(), ds760_292)
        ' Rebinds the clone's table field to the table now held in the clone's own Tables
        ' collection, and rebinds that table's column fields.
        objClone.InitVars()

        Return objClone

    End Function

    '*****************************************************
    '  classe tabella _760_292DataTable
    '*****************************************************
    <DebuggerStepThrough()> _
    Public Class _760_292DataTable

        Inherits DataTableBase
        Implements IEnumerable
        ' *****************************************************
        ' colonne
        ' *****************************************************
        Dim dcFLAG As DataColumn
        ''' <summary>
        ''' Each column is cached in a field so row properties reach it without a lookup by name;
        ''' InitClass fills these fields when it creates the columns, and InitVars fills them by
        ''' name for columns that already exist.
        ''' </summary>
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcChiaveMov As DataColumn
        Dim dcCodReg As DataColumn
        Dim dcCodDeduz As DataColumn
        Dim dcCodDetr As DataColumn
        Dim dcCodCred As DataColumn
        Dim dcDedDetrReg As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ' *****************************************************
        ' costruttori
        ' *****************************************************
        Friend Sub New()
            MyBase.New("760_292")
            ' Builds every column and the key constraint before the metadata properties are set.
            InitClass()

            ' Persistence metadata inherited from DataTableBase, set to the same fixed values in
            ' both constructors.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub
        Friend Sub New(ByVal table As DataTable)
            ' Takes only the name from the given table; columns are expected to arrive later
            ' (through the dataset's Merge), followed by InitVars.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ' *****************************************************
        ' Inizializzazione variabili
        ' *****************************************************
        Friend Sub InitVars()

            ' A column missing from the table leaves bridator field Nothing, and any row property that
            ' uses that field then fails.
            dcFLAG = Me.Columns("FLAG")
            ' Each lookup returns Nothing when no column has that name.
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodReg = Me.Columns("CodReg")
            dcCodDeduz = Me.Columns("CodDeduz")
            dcCodDetr = Me.Columns("CodDetr")
            dcCodCred = Me.Columns("CodCred")
            dcDedDetrReg = Me.Columns("DedDetrReg")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub
        '*****************************************************
        ' Inzializzazione class
        '*****************************************************
        Private Sub InitClass()
            ' FLAG

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits the string length stored in the column; assigning a longer value
            ' makes the DataColumn raise an ArgumentException, e.g. "AB" into FLAG (limit 1).
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar allows 6 characters and OraVar 4; both are plain strings, so no date or time
            ' format is enforced here.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            ' OraVar

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' FlagEdit

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' ChiavePadreDic

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is a marker read by code outside this class; it does not
            ' itself create a key. The actual key is the constraint added at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            ' ChiavePadreCustom

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            ' The second of the four columns carrying the "PK" marker, each with its own length
            ' limit (4, 3, 3, 4).
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            ' ChiaveCustom

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' ChiaveMov

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' CodReg

            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodReg allows 2 characters; the three code columns that follow allow 5 each.
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)

            ' CodDeduz

            dcCodDeduz = New DataColumn("CodDeduz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodDeduz.MaxLength = 5
            Me.Columns.Add(dcCodDeduz)

            ' CodDetr

            dcCodDetr = New DataColumn("CodDetr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodDetr.MaxLength = 5
            Me.Columns.Add(dcCodDetr)

            ' CodCred

            dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCred.MaxLength = 5
            Me.Columns.Add(dcCodCred)
            ' DedDetrReg

            dcDedDetrReg = New DataColumn("DedDetrReg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Int64 column with no length limit and no non-null rule, so it may hold DBNull.
            Me.Columns.Add(dcDedDetrReg)
            ' Sys_NumArc

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc carries no "PK" marker, yet it is the fifth column of the primary key
            ' constraint below.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Cannot be null, but AutoIncrement fills it whenever a row is created, so callers
            ' need not set it.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1: the first row created in a fresh table gets 1, the next 2, and so
            ' on; explicitly assigned values are kept.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-null with no default and no auto-increment: a row added without a Sys_NumDic
            ' value is rejected with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            ' All five key columns must already be in the table when the unique constraint is
            ' created just after this. Its last argument True makes it the table's primary key, in
            ' the order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc.
            Me.Columns.Add(dcSys_NumDic)

            '---------------------------
            ' vincoli
            '---------------------------
            Me.Constraints.Add(New UniqueConstraint("Uqc760_292", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))


        End Sub

        ' *****************************************************
        '  proprieta colonna FLAG
        ' *****************************************************
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The column accessors return the cached fields, so they are Nothing until
                ' InitClass or InitVars has bound them; row properties depend on them.
                Return dcFLAG
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna DatVar
        ' *****************************************************
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna OraVar
        ' *****************************************************
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna FlagEdit
        ' *****************************************************
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna ChiavePadreDic
        ' *****************************************************
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna ChiavePadreCustom
        ' *****************************************************
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna ChiaveCustom
        ' *****************************************************
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ' *****************************************************
        '  proprieta colonna ChiaveMov
        ' *****************************************************
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        ' *****************************************************
        '  proprieta colonna CodReg
        ' *****************************************************
        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        ' *****************************************************
        '  proprieta colonna CodDeduz
        ' *****************************************************
        Public ReadOnly Property CodDeduzColumn() As DataColumn
            Get
                Return dcCodDeduz
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna CodDetr
        ' *****************************************************
        Public ReadOnly Property CodDetrColumn() As DataColumn
            Get
                Return dcCodDetr
            End Get
        End Property


        ' *****************************************************
        '  proprieta colonna CodCred
        ' *****************************************************
        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna DedDetrReg
        ' *****************************************************
        Public ReadOnly Property DedDetrRegColumn() As DataColumn
            Get
                Return dcDedDetrReg
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_NumArc
        ' *****************************************************
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_Identity
        ' *****************************************************
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_NumDic
        ' *****************************************************
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get

                ' Counts every row in the collection, including rows marked Deleted that have not
                ' been accepted yet.
                Return Me.Rows.Count

            End Get
        End Property
        ' *****************************************************
        '  proprieta item
        ' *****************************************************
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_292Row
            Get
                ' Index is zero-based into Rows; an index outside 0 to Count-1 throws. The cast
                ' holds because NewRowFromBuilder only creates _760_292Row.
                Return CType(Me.Rows(index), _760_292Row)
            End Get
        End Property

        ' *****************************************************
        '  metodo clone
        ' *****************************************************
        Public Overrides Function Clone() As DataTable
            Dim objClone As _760_292DataTable
            ' The base Clone copies the columns and constraints into a new instance of this type,
            ' without rows.
            objClone = CType(MyBase.Clone, _760_292DataTable)
            ' The clone's column fields must be rebound to its own new columns, or its rows would
            ' read through Nothing fields.
            objClone.InitVars()
            Return objClone
        End Function 'Clone

        ' *****************************************************
        '  new _760_292Row
        ' *****************************************************
        Public Function New_760_292Row() As _760_292Row

            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the row is
            ' detached until passed to Add_760_292Row. Sys_Identity already has its auto-increment
            ' value.
            Return CType(Me.NewRow, _760_292Row)

        End Function
        ' *****************************************************
        '  remove _760_292Row
        ' *****************************************************
        Public Sub Remove_760_292Row(ByVal row As _760_292Row)

            ' Rows.Remove drops the row from the collection outright instead of marking it
            ' Deleted, so no Deleted state remains for the row afterward.
            Me.Rows.Remove(row)

        End Sub
        ' *****************************************************
        '  add _760_292Row
        ' *****************************************************
        Public Sub Add_760_292Row(ByVal row As _760_292Row)
            ' Adding checks the constraints: a duplicate five-column key, a null Sys_NumDic or an
            ' over-long string makes the add fail.
            Me.Rows.Add(row)
        End Sub
        ' *****************************************************
        '  GetEnumerator
        ' *****************************************************
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run over the table itself; each item is a _760_292Row typed as Object.
            Return Me.Rows.GetEnumerator()
        End Function

        ' *****************************************************
        '  metodo NewRowFromBuilder
        ' *****************************************************
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The framework calls this for every new row, which is what makes all rows of this
            ' table _760_292Row instances.
            Return New _760_292Row(builder)
        End Function

        ' *****************************************************
        '  metodo GetRowType
        ' *****************************************************
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the framework the row class to use for this table, matching NewRowFromBuilder.
            Return GetType(_760_292Row)
        End Function

        ' *****************************************************
        '  metodo FindByKey
        ' *****************************************************
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_292Row
            ' Values must follow the primary key column order set in InitClass, with Sys_NumArc
            ' last; Find returns Nothing when no row matches and throws if the number of values
            ' differs from the key's five columns.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_292Row)
        End Function
    End Class


    '*****************************************************
    '  classe riga _760_292Row
    '*****************************************************
    <DebuggerStepThrough()> _
    Public Class _760_292Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, typed, so each property can reach the cached column objects of its
        ''' table.
        ''' </summary>
        Dim dt760_292 As _760_292DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is valid on the next
            ' line.
            MyBase.New(rb)
            ' The owning table is cached once. Every property then reads bridator column through that
            ' table's column fields.
            dt760_292 = Me.Table
        End Sub

        ' *****************************************************
        '  proprieta colonna FLAG
        ' *****************************************************
        Public Property FLAG() As System.String
            Get
                ' Each getter passes the current cell value (read through the cached column) and
                ' the column name to a DataRowBase helper chosen by the column's type:
                ' GetFieldString, GetFieldInt or GetFieldlong.
                Return GetFieldString(Me(dt760_292.FLAGColumn), dt760_292.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Each setter hands the current cell, the new value and the column name to
                ' SetField; MaxLength and non-null rules of the column still apply to whatever is
                ' stored.
                SetField(Me(dt760_292.FLAGColumn), Value, dt760_292.FLAGColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna DatVar
        ' *****************************************************
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_292.DatVarColumn), dt760_292.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.DatVarColumn), Value, dt760_292.DatVarColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna OraVar
        ' *****************************************************
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_292.OraVarColumn), dt760_292.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.OraVarColumn), Value, dt760_292.OraVarColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna FlagEdit
        ' *****************************************************
        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_292.FlagEditColumn), dt760_292.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.FlagEditColumn), Value, dt760_292.FlagEditColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna ChiavePadreDic
        ' *****************************************************
        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_292.ChiavePadreDicColumn), dt760_292.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.ChiavePadreDicColumn), Value, dt760_292.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna ChiavePadreCustom
        ' *****************************************************
        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_292.ChiavePadreCustomColumn), dt760_292.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.ChiavePadreCustomColumn), Value, dt760_292.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna ChiaveCustom
        ' *****************************************************
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_292.ChiaveCustomColumn), dt760_292.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.ChiaveCustomColumn), Value, dt760_292.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ' *****************************************************
        '  proprieta colonna ChiaveMov
        ' *****************************************************
        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt760_292.ChiaveMovColumn), dt760_292.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.ChiaveMovColumn), Value, dt760_292.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ' *****************************************************
        '  proprieta colonna CodReg
        ' *****************************************************
        Public Property CodReg() As System.String
            Get
                Return GetFieldString(Me(dt760_292.CodRegColumn), dt760_292.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.CodRegColumn), Value, dt760_292.CodRegColumn.ColumnName)
            End Set
        End Property

        ' *****************************************************
        '  proprieta colonna CodDeduz
        ' *****************************************************
        Public Property CodDeduz() As System.String
            Get
                Return GetFieldString(Me(dt760_292.CodDeduzColumn), dt760_292.CodDeduzColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.CodDeduzColumn), Value, dt760_292.CodDeduzColumn.ColumnName)
            End Set
        End Property

        ' *****************************************************
        '  proprieta colonna CodDetr
        ' *****************************************************
        Public Property CodDetr() As System.String
            Get
                Return GetFieldString(Me(dt760_292.CodDetrColumn), dt760_292.CodDetrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.CodDetrColumn), Value, dt760_292.CodDetrColumn.ColumnName)
            End Set
        End Property

        ' *****************************************************
        '  proprieta colonna CodCred
        ' *****************************************************
        Public Property CodCred() As System.String
            Get
                Return GetFieldString(Me(dt760_292.CodCredColumn), dt760_292.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.CodCredColumn), Value, dt760_292.CodCredColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna DedDetrReg
        ' *****************************************************
        Public Property DedDetrReg() As System.Int64
            Get
                ' The parameterless getter is the same as DedDetrReg(False).
                Return GetFieldlong(Me(dt760_292.DedDetrRegColumn), dt760_292.DedDetrRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The value is passed as Int64, matching the column's type.
                SetField(Me(dt760_292.DedDetrRegColumn), Value, dt760_292.DedDetrRegColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna DedDetrReg
        ' *****************************************************
        Public ReadOnly Property DedDetrReg(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Same read as the parameterless getter, but passes the caller's bolNegative flag
                ' to GetFieldlong.
                Return GetFieldlong(Me(dt760_292.DedDetrRegColumn), dt760_292.DedDetrRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_NumArc
        ' *****************************************************
        Public Property Sys_NumArc() As System.String
            Get
                ' Part of the primary key: changing it on a row already in the table is checked
                ' against the unique constraint.
                Return GetFieldString(Me(dt760_292.Sys_NumArcColumn), dt760_292.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_292.Sys_NumArcColumn), Value, dt760_292.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_Identity
        ' *****************************************************
        Public Property Sys_Identity() As System.Int32
            Get
                ' Normally supplied by the column's auto-increment; assigning a value here
                ' overrides it for this row.
                Return GetFieldInt(Me(dt760_292.Sys_IdentityColumn), dt760_292.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_292.Sys_IdentityColumn), Value, dt760_292.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ' *****************************************************
        '  proprieta colonna Sys_NumDic
        ' *****************************************************
        Public Property Sys_NumDic() As System.Int32
            Get
                ' Must be set before the row is added, because the column allows no nulls and has
                ' no default.
                Return GetFieldInt(Me(dt760_292.Sys_NumDicColumn), dt760_292.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Stored as Int32, matching the column type declared in InitClass.
                SetField(Me(dt760_292.Sys_NumDicColumn), Value, dt760_292.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
