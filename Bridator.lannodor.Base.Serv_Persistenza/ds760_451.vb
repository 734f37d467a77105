' Defines a serializable typed DataSet with a table named 760_451. The nested table class declares
' nineteen columns and a six-column primary key, and the nested row class exposes each column as a
' property. A new dataset builds its table and columns through the InitClass methods. A
' deserialized dataset rebuilds them from the XML schema carried in the serialization info, then
' rebinds its cached table and column fields through InitVars. Each path that produces a fresh
' table object, which means deserialization and both Clone overrides, has to end with InitVars,
' because the typed properties read those cached fields and never look columns up by name.
Option Explicit On
Option Strict On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Collections
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected SerializationInfo constructor lets the dataset
''' round-trip through a formatter, and DebuggerStepThrough makes the debugger step over all of its
''' members.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_451
    Inherits DataSetBase

    ''' <summary>
    ''' Returned by the _760_451 property. InitClass sets it for new instances and InitVars sets it
    ''' after deserialization or cloning. It stays Nothing when a deserialized schema has no table
    ''' of that name.
    ''' </summary>
    Private dt760_451 As _760_451DataTable

    Public Sub New()
        ' InitClass assigns the cached field itself, so this path needs no InitVars call.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' When the info holds no schema string, the constructor falls back to the same build as
        ' the parameterless one.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema goes into a scratch DataSet only so its table and settings can be
            ' inspected and merged; no rows are read at this step.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is built from the scratch table's name alone and starts with no
            ' columns, because its InitClass is not run on this path. Whatever columns and
            ' constraints it ends up with come from the Merge below.
            If (Not ds.Tables("760_451") Is Nothing) Then Me.Tables.Add(New _760_451DataTable(ds.Tables("760_451")))

            Me.DataSetName = ds.DataSetName

            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge copies the scratch schema into this instance
            ' and fills the empty typed table with columns. It must come before InitVars, which
            ' binds fields by column name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Called before the merge, every column field of the table would be bound to Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Runs in both branches, and only once the typed table already exists in this instance.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Finds the table by name rather than trusting the old field, so it works after Merge or Clone
    ''' has put a different object in Tables. The CType throws InvalidCastException if a table with
    ''' that name exists but is not a _760_451DataTable.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_451 = CType(Me.Tables("760_451"), _760_451DataTable)
        If (Not dt760_451 Is Nothing) Then dt760_451.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_451"
        Me.EnforceConstraints = True

        dt760_451 = New _760_451DataTable
        Me.Tables.Add(dt760_451)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-by-property serialization; the
    ''' serialization constructor rebuilds the tables from the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left out; this dataset defines none of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a base type never matches. For example,
    ''' GetType(_760_451DataTable) returns the table, while GetType(DataTableBase) returns Nothing.
    ''' The first match wins, and the CType throws if the matching table does not derive from
    ''' DataTableBase.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtable As DataTable

        For Each objtable In Me.Tables
            If objtable.GetType.Equals(objtype) Then
                Return CType(objtable, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup, so it is Nothing whenever InitVars found no table
    ''' with this name.
    ''' </summary>
    Public ReadOnly Property _760_451() As _760_451DataTable
        Get
            Return dt760_451
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim objdataset As ds760_451

        ' The copy is a different object from this dataset, and its cached field has to point at
        ' its own table.
        objdataset = CType(MyBase.Clone, ds760_451)
        ' Rebinds the copy's field by name, so that _760_451 on the clone returns the table held
        ' in the clone's own Tables collection.
        objdataset.InitVars()

        Return objdataset
    End Function

    ''' <summary>
    ''' Typed table of payment lines. Bridator columns are declared in InitClass, or taken from a
    ''' merged schema when built from an existing table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_451DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references read by the row accessors. InitClass sets them when it creates
        ''' the columns, and InitVars sets them by name when the columns come from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodTrib As DataColumn
        Private dcDescrTrib As DataColumn
        Private dcDebito As DataColumn
        Private dcCredito As DataColumn
        Private dcRigo As DataColumn
        Private dcILIN_Dest As DataColumn
        Private dcIP_Dest As DataColumn
        Private dcVersato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_451")

            ' Creates the columns before the base properties below are assigned.
            InitClass()

            ' The other constructor makes the same five settings, so the two stay consistent
            ' whichever one built the table.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Only the name of the given table is used; none of its columns are copied. The column
        ''' fields remain Nothing until the columns are added and InitVars runs, as the dataset's
        ''' serialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub
        ''' <summary>
        ''' Each lookup is by column name, and a missing name leaves bridator field Nothing. Renaming
        ''' a column in InitClass without updating this method breaks the deserialized and
        ''' cloned tables only.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodTrib = MyBase.Columns("CodTrib")
            Me.dcDescrTrib = MyBase.Columns("DescrTrib")
            Me.dcDebito = MyBase.Columns("Debito")
            Me.dcCredito = MyBase.Columns("Credito")
            Me.dcRigo = MyBase.Columns("Rigo")
            Me.dcILIN_Dest = MyBase.Columns("ILIN_Dest")
            Me.dcIP_Dest = MyBase.Columns("IP_Dest")
            Me.dcVersato = MyBase.Columns("Versato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Columns are added in this order, so their ordinals run 0 to 18 as listed (FLAG is 0,
        ''' DatVar 1, Sys_NumDic 18). Code that indexes columns by position depends on this order.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A value longer than MaxLength throws ArgumentException on assignment. For
            ' example, a 2-character FLAG fails, and so does a 7-character DatVar against bridator
            ' limit of 6.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is metadata only and enforces nothing by itself. It is set
            ' on these four columns, while the constraint at the end of the method covers these
            ' four plus Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            Me.dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodTrib)

            Me.dcDescrTrib = New DataColumn("DescrTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrTrib.MaxLength = 65
            MyBase.Columns.Add(Me.dcDescrTrib)

            ' Debito and Credito are Decimal, so they get no MaxLength; that limit applies only to
            ' the string columns.
            Me.dcDebito = New DataColumn("Debito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDebito)

            Me.dcCredito = New DataColumn("Credito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredito)

            Me.dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRigo.MaxLength = 12
            MyBase.Columns.Add(Me.dcRigo)

            Me.dcILIN_Dest = New DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcILIN_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcILIN_Dest)

            Me.dcIP_Dest = New DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIP_Dest.MaxLength = 3
            MyBase.Columns.Add(Me.dcIP_Dest)

            Me.dcVersato = New DataColumn("Versato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVersato.MaxLength = 1
            MyBase.Columns.Add(Me.dcVersato)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Each new row takes the next value from seed 1 and step 1, so rows get 1, 2, 3 and so
            ' on. Two rows with the same four key strings and the same Sys_NumArc therefore still
            ' differ in the last key column.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. A row left with DBNull here makes
            ' Rows.Add throw NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The True argument makes this the table's primary key, which also makes the six
            ' columns reject DBNull. Rows.Find and FindByKey take values in this column order.
            ' When EnforceConstraints is True, adding a row that repeats all six values throws
            ' ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc760_451", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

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

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Public ReadOnly Property DescrTribColumn() As DataColumn
            Get
                Return Me.dcDescrTrib
            End Get
        End Property

        Public ReadOnly Property DebitoColumn() As DataColumn
            Get
                Return Me.dcDebito
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return Me.dcCredito
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return Me.dcRigo
            End Get
        End Property

        Public ReadOnly Property ILIN_DestColumn() As DataColumn
            Get
                Return Me.dcILIN_Dest
            End Get
        End Property

        Public ReadOnly Property IP_DestColumn() As DataColumn
            Get
                Return Me.dcIP_Dest
            End Get
        End Property

        Public ReadOnly Property VersatoColumn() As DataColumn
            Get
                Return Me.dcVersato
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

        ''' <summary>
        ''' Equals Rows.Count; rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Being the Default property, this lets a caller write table(0). An index outside 0 to
        ''' Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_451Row
            Get
                Return CType(Me.Rows(index), _760_451Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base clone produces a new instance of this type, so its cached column fields
            ' must be rebound.
            Dim objtable As _760_451DataTable = CType(MyBase.Clone, _760_451DataTable)
            ' Binds the copy's fields to the copy's own columns by name.
            objtable.InitVars()

            Return objtable
        End Function

        ''' <summary>
        ''' The row is detached: it is not in Rows until Add_760_451Row is called, and its key
        ''' columns must be filled before that.
        ''' </summary>
        Public Function New_760_451Row() As _760_451Row
            Return CType(Me.NewRow, _760_451Row)
        End Function

        Public Sub Remove_760_451Row(ByVal row As _760_451Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so GetChanges
            ' will not report it afterwards.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_451Row(ByVal row As _760_451Row)
            ' Throws ConstraintException on a duplicate six-column key, NoNullAllowedException
            ' when Sys_NumDic or a key column is DBNull, and ArgumentException if the row belongs
            ' to another table.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields DataRow objects, so a For Each over the table can declare its variable as
            ' _760_451Row.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow builds bridator rows through this override, which is why New_760_451Row and Item
        ''' can cast to _760_451Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_451Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it builds typed row arrays, for instance in
            ' Select, so the arrays hold _760_451Row.
            Return GetType(_760_451Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_451Row
            ' Rows.Find needs the primary key that InitClass sets through the constraint, and the
            ' values must follow that key's column order. It returns Nothing when no row matches,
            ' so the CType then yields Nothing too.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _760_451Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_451Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor. Rows reach that constructor through NewRowFromBuilder, so
        ''' the cast there succeeds.
        ''' </summary>
        Private _tbl As _760_451DataTable

        ''' <summary>
        ''' The owning table is cached once so every accessor reaches bridator column without a
        ''' further cast.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me._tbl = CType(Me.Table, _760_451DataTable)
        End Sub

        ''' <summary>
        ''' All getters follow one pattern: they pass the current value, read with Item, and the
        ''' column name to a helper of the base row class. Reading Item on a Deleted row throws
        ''' DeletedRowInaccessibleException before the helper is reached.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.FLAGColumn), Me._tbl.FLAGColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' All setters pass the current value, the new value and the column name to the
                ' base SetField. Any value that reaches a string column is still bound by that
                ' column's MaxLength.
                Me.SetField(Me.Item(Me._tbl.FLAGColumn), value, Me._tbl.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.DatVarColumn), Me._tbl.DatVarColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.DatVarColumn), value, Me._tbl.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.OraVarColumn), Me._tbl.OraVarColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.OraVarColumn), value, Me._tbl.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.FlagEditColumn), Me._tbl.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.FlagEditColumn), value, Me._tbl.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.ChiavePadreDicColumn), Me._tbl.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.ChiavePadreDicColumn), value, Me._tbl.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.ChiavePadreCustomColumn), Me._tbl.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.ChiavePadreCustomColumn), value, Me._tbl.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.ChiaveCustomColumn), Me._tbl.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.ChiaveCustomColumn), value, Me._tbl.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.ChiaveMovColumn), Me._tbl.ChiaveMovColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.ChiaveMovColumn), value, Me._tbl.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.CodTribColumn), Me._tbl.CodTribColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.CodTribColumn), value, Me._tbl.CodTribColumn.ColumnName)
            End Set
        End Property


        Public Property DescrTrib() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.DescrTribColumn), Me._tbl.DescrTribColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.DescrTribColumn), value, Me._tbl.DescrTribColumn.ColumnName)
            End Set
        End Property


        Public Property Debito() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me._tbl.DebitoColumn), Me._tbl.DebitoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me._tbl.DebitoColumn), value, Me._tbl.DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Identical to the property above except that the caller chooses the flag passed to
        ''' GetFieldDec. This overload is read-only; writes go through the parameterless Debito.
        ''' </summary>
        Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me._tbl.DebitoColumn), Me._tbl.DebitoColumn.ColumnName, bolNegative)
            End Get

        End Property
        Public Property Credito() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me._tbl.CreditoColumn), Me._tbl.CreditoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me._tbl.CreditoColumn), value, Me._tbl.CreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Mirrors the Debito overload for the Credito column, and is likewise read-only.
        ''' </summary>
        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me._tbl.CreditoColumn), Me._tbl.CreditoColumn.ColumnName, bolNegative)
            End Get

        End Property
        Public Property Rigo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.RigoColumn), Me._tbl.RigoColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.RigoColumn), value, Me._tbl.RigoColumn.ColumnName)
            End Set
        End Property


        Public Property ILIN_Dest() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.ILIN_DestColumn), Me._tbl.ILIN_DestColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.ILIN_DestColumn), value, Me._tbl.ILIN_DestColumn.ColumnName)
            End Set
        End Property


        Public Property IP_Dest() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.IP_DestColumn), Me._tbl.IP_DestColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.IP_DestColumn), value, Me._tbl.IP_DestColumn.ColumnName)
            End Set
        End Property


        Public Property Versato() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.VersatoColumn), Me._tbl.VersatoColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.VersatoColumn), value, Me._tbl.VersatoColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me._tbl.Sys_NumArcColumn), Me._tbl.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                Me.SetField(Me.Item(Me._tbl.Sys_NumArcColumn), value, Me._tbl.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Writing this property replaces the auto-assigned value. A value already used by another
        ''' row with the same other five key columns breaks the primary key, and the write throws
        ''' ConstraintException when EnforceConstraints is True.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me._tbl.Sys_IdentityColumn), Me._tbl.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                Me.SetField(Me.Item(Me._tbl.Sys_IdentityColumn), value, Me._tbl.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Must hold a value before the row is added, because the column rejects DBNull and is
        ''' given no value automatically.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me._tbl.Sys_NumDicColumn), Me._tbl.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal value As Int32)
                Me.SetField(Me.Item(Me._tbl.Sys_NumDicColumn), value, Me._tbl.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
