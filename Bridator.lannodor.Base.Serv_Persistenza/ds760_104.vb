' Defines a typed DataSet holding one table named 760_104, with seventeen columns and a six-column
' primary key, plus a typed row class for it. A new instance builds the table schema in code. The
' serialization constructor instead rebuilds the schema from an XML schema string, merges it in,
' and then binds the cached column fields by name through InitVars. The table's NewRowFromBuilder
' override makes its rows _760_104Row objects, whose properties go through the table's column
' fields and the base class GetField/SetField helpers. After a Clone, both the set and the table
' call InitVars, because a clone's cached fields must be pointed at the clone's own table and
' columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Typed DataSet wrapping the single 760_104 table, whose typed instance is cached in dt760_104 for
''' the _760_104 property.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds760_104
	Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table, set by InitClass on construction or by InitVars after deserialization
    ''' and Clone; it stays Nothing when no table named 760_104 exists.
    ''' </summary>
    Private dt760_104 As _760_104DataTable

    Public Sub New()
        ' The parameterless path builds the schema in code, unlike the serialization constructor,
        ' which builds it from the stored XmlSchema entry.
        MyBase.New()

        InitClass()
    End Sub

    'New in .NET - supports binary serialization
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' With Option Strict Off the Object returned by GetValue is converted to String
        ' implicitly.
        Dim Schema As String = info.GetValue("XmlSchema", GetType(String))

        If Not (Schema Is Nothing) Then
            ' A scratch DataSet receives the schema first, so tables and columns can be copied
            ' into this instance with Merge.
            Dim ds As New DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(Schema)))

            ' Uses the table constructor that copies only the name and creates no columns; the
            ' Merge call below adds the columns from the scratch set.
            If Not (ds.Tables("760_104") Is Nothing) Then
                Me.Tables.Add(New _760_104DataTable(ds.Tables("760_104")))
            End If

            ' Name and constraint enforcement are taken from the deserialized schema rather than
            ' the fixed values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns missing from the freshly added
            ' empty typed table. This must come before InitVars, which looks the columns up by
            ' name and would otherwise find none.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)

            InitVars()
        Else
            ' Without a stored schema the set falls back to building the schema in code, as a new
            ' instance does.
            InitClass()
        End If
        ' Restores the serialized row data into the tables that now exist, so the schema steps
        ' above must run first.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' inizializza tutte le variabili
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        ' Looks the table up by its fixed name; CType succeeds only if that table is a
        ' _760_104DataTable instance.
        dt760_104 = CType(Me.Tables("760_104"), _760_104DataTable)
        ' A missing table leaves dt760_104 as Nothing and skips binding its column fields.
        If Not (dt760_104 Is Nothing) Then dt760_104.InitVars()
    End Sub
    Private Sub InitClass()
        ' Sets the fixed name and adds the one table with bridator key, so every new instance starts
        ' with the same schema.
        Me.DataSetName = "ds760_104"
        ' Keeps the table's six-column unique constraint active, so a duplicate key raises an
        ' exception when a row is added.
        Me.EnforceConstraints = True

        dt760_104 = New _760_104DataTable()
        MyBase.Tables.Add(dt760_104)

    End Sub
    ' *** GESTIONE del DATASET TIPIZZATO ***
    ' - da sovrascrivere nella classe del dataset

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of the standard DataSet serialization;
        ' the serialization constructor rebuilds tables from the schema string instead.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, for the Relations collection; this set defines no
        ' relations.
        Return False
    End Function
    ''' <summary>
    ''' Linear scan comparing exact runtime types, so a table whose type merely derives from objtype
    ''' does not match; returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType(), objtype) Then Return CType(tb, DataTableBase)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field without a lookup, so it reflects whatever InitClass or the last
    ''' InitVars bound.
    ''' </summary>
    Public ReadOnly Property _760_104() As _760_104DataTable
        Get
            Return dt760_104
        End Get
    End Property
    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone copies the schema without any rows and creates an instance of the runtime
        ' type, which makes the cast to ds760_104 valid.
        Dim cln As ds760_104 = CType(MyBase.Clone(), ds760_104)

        ' The clone has bridator own table instance, so the cached field is rebound to it by name.
        ' Without this it would stay Nothing or point at the source.
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table that defines the columns, the key, and the row type for 760_104, and exposes
    ''' each column through a property.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_104DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields filled by InitClass when the table builds its own schema, or rebound by
        ''' InitVars when columns arrive by Merge or Clone.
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
        Private dcCodFis As DataColumn
        Private dcQuota As DataColumn
        Private dcReddito As DataColumn
        Private dcImposta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds the full schema, then sets the base-class properties to fixed values for this
        ''' table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_104")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the table name from the given table and adds no columns, leaving the schema
        ''' to the caller, which merges it in and then calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name; a column absent from the table leaves its field as
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()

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
            dcCodFis = Me.Columns("CodFis")
            dcQuota = Me.Columns("Quota")
            dcReddito = Me.Columns("Reddito")
            dcImposta = Me.Columns("Imposta")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' String columns carry a MaxLength, so a longer value raises an exception when assigned;
        ''' for example, FLAG accepts "A" but rejects "AB".
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Marks the column with a PK extended property, which travels with the column's
            ' metadata alongside the unique constraint below.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Calcolo is stored as Short; its row setter accepts only 0 and 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Me.Columns.Add(dcCodFis)
            ' Quota is Decimal, while Reddito and Imposta below are Long.
            dcQuota = New DataColumn("Quota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuota)
            dcReddito = New DataColumn("Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito)
            dcImposta = New DataColumn("Imposta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImposta)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Autoincrement starts at 1 and rises by 1, so successive new rows get 1, 2, 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable with no default value, so Sys_NumDic must be set before the row is
            ' added, or Rows.Add raises an exception.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The True flag makes this constraint the table's primary key, which also makes its
            ' six columns non-nullable. Rows.Find in FindByKey relies on this key, and keys must
            ' be passed in exactly this column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_104", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property QuotaColumn() As DataColumn
            Get
                Return dcQuota
            End Get
        End Property
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return dcReddito
            End Get
        End Property
        Public ReadOnly Property ImpostaColumn() As DataColumn
            Get
                Return dcImposta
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been removed
        ''' by AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_104Row
            Get
                ' Casts the row at a zero-based position, from 0 to Count - 1; any other index
                ' raises an exception.
                Return CType(Rows(index), _760_104Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns by name, because the copy's fields
        ''' would otherwise not point at them.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_104DataTable = CType(MyBase.Clone(), _760_104DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_760_104Row() As _760_104Row
            ' Returns a detached row with defaults and the next Sys_Identity value; it joins the
            ' table only through Add_760_104Row.
            Return CType(NewRow(), _760_104Row)
        End Function

        Public Sub Remove_760_104Row(ByVal row As _760_104Row)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' deletion remains in the table's changes.
            Rows.Remove(row)
        End Sub
        Public Sub Add_760_104Row(ByVal row As _760_104Row)
            ' Adding checks the primary key and the non-null columns, raising an exception on a
            ' duplicate key or a missing Sys_NumDic.
            Rows.Add(row)
        End Sub
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows as DataRow objects, which callers cast to _760_104Row.
            Return Me.Rows.GetEnumerator()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every row it creates, which is why every row in this table
            ' is a _760_104Row.
            Return New _760_104Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which type to use when it builds arrays of rows.
            Return GetType(_760_104Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_104Row
            ' Values must follow the key column order. For example,
            ' FindByKey("A001","X01","M001","C01","M002","001") matches a row only if all six of
            ' its fields hold exactly those values, and Nothing is returned when no row matches.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_104Row)
        End Function

    End Class
    ''' <summary>
    ''' Typed row whose properties read and write fields through the owning table's column objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_104Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor; every property dereferences it to reach its column.
        ''' </summary>
        Private dt760_104 As _760_104DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so every property reaches bridator column without casting Table
            ' again.
            dt760_104 = CType(Table, _760_104DataTable)

        End Sub
        Public Property FLAG() As String
            Get
                ' Passes the column name along with the raw value to the base-class string reader.
                Return (GetFieldString(Me(dt760_104.FLAGColumn), dt760_104.FLAGColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                ' Writing goes through the base-class SetField with the column name, rather than
                ' assigning the field directly.
                SetField(Me(dt760_104.FLAGColumn), Value, dt760_104.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return (GetFieldString(Me(dt760_104.DatVarColumn), dt760_104.DatVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.DatVarColumn), Value, dt760_104.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return (GetFieldString(Me(dt760_104.OraVarColumn), dt760_104.OraVarColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.OraVarColumn), Value, dt760_104.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return (GetFieldString(Me(dt760_104.FlagEditColumn), dt760_104.FlagEditColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.FlagEditColumn), Value, dt760_104.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return (GetFieldString(Me(dt760_104.ChiavePadreDicColumn), dt760_104.ChiavePadreDicColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.ChiavePadreDicColumn), Value, dt760_104.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return (GetFieldString(Me(dt760_104.ChiavePadreCustomColumn), dt760_104.ChiavePadreCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.ChiavePadreCustomColumn), Value, dt760_104.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return (GetFieldString(Me(dt760_104.ChiavePadreMovColumn), dt760_104.ChiavePadreMovColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.ChiavePadreMovColumn), Value, dt760_104.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return (GetFieldString(Me(dt760_104.ChiaveCustomColumn), dt760_104.ChiaveCustomColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.ChiaveCustomColumn), Value, dt760_104.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return (GetFieldString(Me(dt760_104.ChiaveMovColumn), dt760_104.ChiaveMovColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.ChiaveMovColumn), Value, dt760_104.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Reads the stored Short through the base-class reader for that type.
                Return (GetFieldShort(Me(dt760_104.CalcoloColumn), dt760_104.CalcoloColumn.ColumnName))
            End Get
            Set(ByVal Value As Short)
                'inserted by wizard -- verifico di assegnare un valore ammesso per il tipo radio -> codifica-combo
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value shows a dialog and leaves the property without storing
                    ' anything. The column keeps bridator previous value (or DBNull), and the caller
                    ' gets no exception and no return flag.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_104", Value.ToString()))
                    ' Exit Property skips the SetField call below, so the rejected value never
                    ' reaches the column.
                    Exit Property
                End If
                ' Reached only for 0 and 1: the substring test on "0|1" accepts "0" and "1", while
                ' 2 gives "2" and -1 gives "-1", neither found, and both go to the dialog.
                SetField(Me(dt760_104.CalcoloColumn), Value, dt760_104.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return (GetFieldString(Me(dt760_104.CodFisColumn), dt760_104.CodFisColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.CodFisColumn), Value, dt760_104.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Quota() As Decimal
            Get
                Return (GetFieldDec(Me(dt760_104.QuotaColumn), dt760_104.QuotaColumn.ColumnName))
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_104.QuotaColumn), Value, dt760_104.QuotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes bolNegative to the base-class decimal reader; the setter
        ''' is on the parameterless Quota.
        ''' </summary>
        Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return (GetFieldDec(Me(dt760_104.QuotaColumn), dt760_104.QuotaColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property Reddito() As Long
            Get
                Return (GetFieldlong(Me(dt760_104.RedditoColumn), dt760_104.RedditoColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_104.RedditoColumn), Value, dt760_104.RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload passing bolNegative to the base-class long reader; Imposta below
        ''' follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(dt760_104.RedditoColumn), dt760_104.RedditoColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property Imposta() As Long
            Get
                Return (GetFieldlong(Me(dt760_104.ImpostaColumn), dt760_104.ImpostaColumn.ColumnName))
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_104.ImpostaColumn), Value, dt760_104.ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return (GetFieldlong(Me(dt760_104.ImpostaColumn), dt760_104.ImpostaColumn.ColumnName, bolNegative))
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return (GetFieldString(Me(dt760_104.Sys_NumArcColumn), dt760_104.Sys_NumArcColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_104.Sys_NumArcColumn), Value, dt760_104.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return (GetFieldInt(Me(dt760_104.Sys_IdentityColumn), dt760_104.Sys_IdentityColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Assigning here overrides the autoincrement value given when the row was created;
                ' the new value is still held to the column's Integer type.
                SetField(Me(dt760_104.Sys_IdentityColumn), Value, dt760_104.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return (GetFieldInt(Me(dt760_104.Sys_NumDicColumn), dt760_104.Sys_NumDicColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Because the column is non-nullable, this setter must run before the row is added
                ' to the table.
                SetField(Me(dt760_104.Sys_NumDicColumn), Value, dt760_104.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
