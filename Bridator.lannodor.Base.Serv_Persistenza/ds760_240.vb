' Defines a typed DataSet holding one table named "760_240", with a typed table class that builds
' twelve columns, their size limits and a five-column primary key in code, and a typed row class
' that reads and writes each column through base-class helpers. A new dataset builds the table
' through InitClass. A deserialized one rebuilds it from the XML schema stored in the
' SerializationInfo, merges the columns in, and then rebinds its cached fields through InitVars.
' The dataset caches its table and the table caches its columns, so InitVars must run again
' whenever those objects are replaced; each Clone does this. Rows are created by the table as
' _760_240Row, which the typed indexer, factory and lookup casts rely on.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
     DebuggerStepThrough()> _
     Public Class ds760_240
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, returned by the _760_240 property. Only InitClass and
    ''' InitVars set it, so it is Nothing until one of them has run.
    ''' </summary>
    Private dt760_240 As _760_240DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Costruttore per la serializzazione
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' The schema string stored under "XmlSchema" decides which branch runs; a Nothing value
        ' falls through to InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("760_240") Is Nothing Then
                ' This table is created from the sender's table name only, with no columns. Bridator
                ' columns arrive with the Merge below, so InitVars must run after that Merge or
                ' the column fields stay Nothing.
                Tables.Add(New _760_240DataTable(ds.Tables("760_240")))
            End If
            DataSetName = ds.DataSetName
            ' Copies the sender's constraint setting before the merge, so checks during and after
            ' loading match those of the serialized dataset.
            EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge adds the sender's
            ' columns and constraints to the table created above, which is matched by name, and
            ' creates any other tables the schema contains.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' With no schema in the stream, the table is built from scratch with bridator default
            ' columns.
            InitClass()
        End If
        ' Loads the serialized table data into the tables now in place. It runs in both branches,
        ' so the table always exists before any rows arrive.
        GetSerializationData(info, context)


    End Sub

    Friend Sub InitVars()
        ' Tables("760_240") returns Nothing when no table has that name. The guard below then
        ' leaves the table's column fields untouched.
        dt760_240 = CType(Tables("760_240"), _760_240DataTable)
        If Not dt760_240 Is Nothing Then dt760_240.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_240"
        ' With constraints enforced, MaxLength, AllowDBNull and the unique key are checked on
        ' every add or change, and a breach raises an exception.
        EnforceConstraints = True
        dt760_240 = New _760_240DataTable()
        Tables.Add(dt760_240)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer and code serialization, because
    ''' the class builds its own table in InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. Returns the first
    ''' matching table, or Nothing when none matches. For example, passing
    ''' GetType(_760_240DataTable) returns the table created in InitClass.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Equals(tb.GetType, objtype) Then Return tb
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so after a deserialization that
    ''' carried no such table it returns Nothing.
    ''' </summary>
    Public ReadOnly Property _760_240() As _760_240DataTable
        Get
            Return dt760_240
        End Get
    End Property


    Public Overrides Function Clone() As DataSet

        ' The clone is a new ds760_240 whose cached field may still point to a table that is not
        ' in bridator Tables. InitVars looks the table up again by name.
        Dim cln As ds760_240 = CType(MyBase.Clone, ds760_240)
        cln.InitVars()
        Return cln

    End Function


    ''' <summary>
    ''' Typed table; bridator column fields must be bound through InitClass or InitVars before the typed
    ''' properties are used.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_240DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the typed properties and by the row class. InitClass
        ''' sets them when it creates the columns; InitVars sets them from columns that already
        ''' exist.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodTrib As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The name passed to the base constructor is the key the dataset later uses in
        ''' Tables("760_240"). InitClass builds the columns before the base properties below are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_240")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Gives a deserialized table the same base settings as one built by the parameterless
            ' constructor.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' A name lookup returns Nothing for a missing column, so any column absent from the
            ' merged schema leaves its field Nothing. The typed property for that column then
            ' fails when it is used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodTrib = MyBase.Columns("CodTrib")
            dcImporto = MyBase.Columns("Importo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataColumn refuses any string longer than MaxLength when it is assigned, so each
            ' text field is capped at bridator length. For example, DatVar holds at most 6 characters
            ' and OraVar at most 4.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is added only to the three Chiave columns. Sys_NumArc and
            ' Sys_Identity belong to the primary key below but do not carry this mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(dcCodTrib)
            ' Importo is a 64-bit integer, so it has no MaxLength; MaxLength applies only to
            ' string columns.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is filled by the table itself. With seed 1 and step 1, the first row
            ' added gets 1, the next 2, and so on. Because it belongs to the key, rows whose other
            ' four key values are equal still differ.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment, so a row must have it set before it
            ' is added, or adding the row raises an exception.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True argument makes these five columns the table's primary key. That key
            ' is what Rows.Find in FindByKey searches, and it rejects a row whose five values
            ' duplicate an existing row.
            MyBase.Constraints.Add( _
                    New System.Data.UniqueConstraint( _
                    "Uqc760_240", _
                    New System.Data.DataColumn() _
                    {dcChiavePadreDic, _
                     dcChiavePadreCustom, _
                     dcChiaveCustom, _
                     dcSys_NumArc, _
                     dcSys_Identity}, _
                    True))


        End Sub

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

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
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
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A thin cast over Rows(index). An index outside 0 to Count - 1 raises the collection's
        ''' index exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_240Row
            Get
                Return CType(Me.Rows(index), _760_240Row)
            End Get
        End Property


        ''' <summary>
        ''' The base Clone copies the structure into a new table. InitVars then points the cached
        ''' fields at the clone's columns instead of the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _760_240DataTable = CType(MyBase.Clone, _760_240DataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' The row is created but not attached. It must be passed to Add_760_240Row, after
        ''' Sys_NumDic is set, before it joins the table.
        ''' </summary>
        Public Function New_760_240Row() As _760_240Row
            Return CType(Me.NewRow, _760_240Row)
        End Function

        Public Sub Remove_760_240Row(ByVal row As _760_240Row)
            ' Rows.Remove takes the row out of the collection at once rather than marking it
            ' Deleted, so later change tracking no longer sees it.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_240Row(ByVal row As _760_240Row)
            ' Adding runs every column and key check. A duplicate key, a null Sys_NumDic or a
            ' string longer than its column's MaxLength raises an exception and leaves the row
            ' out.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows, so a For Each over the table yields rows that can be
            ' cast to _760_240Row.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The table calls this for every row it creates, whether through NewRow, loading or
        ''' merging. That is why each row in this table is a _760_240Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_240Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_240Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_240Row
            ' Values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey("A001", "X01", "Y01",
            ' "001", 3) returns the row holding exactly those five values, or Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_240Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row; each property reads and writes bridator column by that column's name through the base
    ''' row helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
        Public Class _760_240Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached once at construction and used by every property to reach its column
        ''' object.
        ''' </summary>
        Private dt760_240 As _760_240DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so that the properties below can reach bridator columns. The row
            ' must belong to a _760_240DataTable or this cast fails.
            dt760_240 = CType(Me.Table, _760_240DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Each property finds its column through the cached table and passes the column's
                ' name to the base helper along with the row's value.
                Return GetFieldString(Me(dt760_240.FLAGColumn), dt760_240.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.FLAGColumn), Value, dt760_240.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_240.DatVarColumn), dt760_240.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.DatVarColumn), Value, dt760_240.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_240.OraVarColumn), dt760_240.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.OraVarColumn), Value, dt760_240.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_240.FlagEditColumn), dt760_240.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.FlagEditColumn), Value, dt760_240.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_240.ChiavePadreDicColumn), dt760_240.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.ChiavePadreDicColumn), Value, dt760_240.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_240.ChiavePadreCustomColumn), dt760_240.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.ChiavePadreCustomColumn), Value, dt760_240.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_240.ChiaveCustomColumn), dt760_240.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.ChiaveCustomColumn), Value, dt760_240.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_240.CodTribColumn), dt760_240.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.CodTribColumn), Value, dt760_240.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Int64
            Get
                ' The parameterless form is the same read as Importo(False) below.
                Return GetFieldlong(Me(dt760_240.ImportoColumn), dt760_240.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_240.ImportoColumn), Value, dt760_240.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes bolNegative through to the base helper unchanged; the parameterless
                ' Importo property always passes False.
                Return GetFieldlong(Me(dt760_240.ImportoColumn), dt760_240.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_240.Sys_NumArcColumn), dt760_240.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_240.Sys_NumArcColumn), Value, dt760_240.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_240.Sys_IdentityColumn), dt760_240.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' A value written here goes into the auto-increment key column, so it must not
                ' duplicate the key of another row already in the table.
                SetField(Me(dt760_240.Sys_IdentityColumn), Value, dt760_240.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_240.Sys_NumDicColumn), dt760_240.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_NumDic rejects DBNull, so this setter is the way to give a new row the value
                ' it needs before Add_760_240Row.
                SetField(Me(dt760_240.Sys_NumDicColumn), Value, dt760_240.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
