' Defines a serializable typed DataSet with one table, DB_TabAdPrCap, whose rows carry nine string
' columns and an auto-incrementing Sys_Identity, with CodCatAgg as primary key. A fresh instance
' builds the table and its columns in InitClass. The deserialization constructor instead rebuilds
' them from an XML schema string and then calls InitVars to rebind the cached table and column
' fields. Both Clone overrides also call InitVars, so the cached fields match the objects the copy
' actually holds. Rows are typed by NewRowFromBuilder, and each row property reads or writes its
' cell through the base-class helpers using the table's column fields.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsDB_TabAdPrCap
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. It is Nothing when the deserialized schema held no
    ''' DB_TabAdPrCap table, and then the _DB_TabAdPrCap property also returns Nothing.
    ''' </summary>
    Private dtDB_TabAdPrCap As _DB_TabAdPrCapDataTable

    ''' <summary>
    ''' Builds the table with its full column set and primary key; InitClass sets the column fields
    ''' directly, so no InitVars call is needed on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' The schema arrives as an XML string under the key XmlSchema; when the stored value is
        ' Nothing, the constructor falls back to building the table from scratch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            If (ds.Tables("DB_TabAdPrCap") IsNot Nothing) Then
                ' Adding the typed table before the merge makes the merge, which matches tables by
                ' name, fill this typed instance rather than add an untyped DataTable.
                Tables.Add(New _DB_TabAdPrCapDataTable(ds.Tables("DB_TabAdPrCap")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Columns reach the typed table only through this merge, since bridator table constructor
            ' adds none. InitVars must therefore run after it, or the column fields stay Nothing.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        ' Runs last in both branches, once the table and its columns exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and lets it rebind its own column fields; the CType throws
    ''' InvalidCastException if a table of that name exists but is not the typed class.
    ''' </summary>
    Friend Sub InitVars()
        dtDB_TabAdPrCap = CType(Tables("DB_TabAdPrCap"), _DB_TabAdPrCapDataTable)

        If Not dtDB_TabAdPrCap Is Nothing Then
            dtDB_TabAdPrCap.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True means the primary key on CodCatAgg is checked on every add or change
    ''' of a row.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabAdPrCap"
        Me.EnforceConstraints = True

        dtDB_TabAdPrCap = New _DB_TabAdPrCapDataTable()
        Tables.Add(dtDB_TabAdPrCap)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections out of designer serialization;
    ''' the constructors recreate the tables instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, not subclasses, and returns the first hit or Nothing;
    ''' passing GetType(_DB_TabAdPrCapDataTable) returns the one table this DataSet builds.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim obj As Data.DataTable

        For Each obj In Tables
            If (obj.GetType.Equals(objtype)) Then
                Return CType(obj, DataTableBase)
             End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _DB_TabAdPrCap() As _DB_TabAdPrCapDataTable
        Get
            Return dtDB_TabAdPrCap
        End Get
    End Property

    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As dsDB_TabAdPrCap

        ' MyBase.Clone copies structure only, so the returned DataSet has no rows.
        ds = CType(MyBase.Clone, dsDB_TabAdPrCap)
        ds.InitVars()

        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAdPrCapDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields are set by InitClass for a fresh table and by InitVars for a table whose
        ''' columns came from elsewhere; each stays Nothing until one of them runs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcCodCatAgg As DataColumn
        Private dcCodCat As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcComune As DataColumn
        Private dcCap As DataColumn
        Private dcSigProv As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("DB_TabAdPrCap")
            InitClass()

            ' Same fixed settings as in the other constructor; the two must be changed together.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the TableName of the given table is taken; its columns and constraints are not
            ' copied, so columns must be added afterwards and InitVars called.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name the table lacks, so a missing column leaves
            ' its field Nothing and the matching row property fails when used.
            dcFLAG = Columns("FLAG")
            dcCodCatAgg = Columns("CodCatAgg")
            dcCodCat = Columns("CodCat")
            dcFlagLoc = Columns("FlagLoc")
            dcComune = Columns("Comune")
            dcCap = Columns("Cap")
            dcSigProv = Columns("SigProv")
            dcManuale = Columns("Manuale")
            dcDataVar = Columns("DataVar")
            dcSys_Identity = Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            ' String columns carry MaxLength, so ADO.NET rejects longer values with an
            ' ArgumentException; for example Cap accepts "12345" but not "123456".
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcCodCatAgg = New DataColumn("CodCatAgg", GetType(System.String), Nothing, MappingType.Element)
            dcCodCatAgg.MaxLength = 4
            Columns.Add(dcCodCatAgg)
            dcCodCat = New DataColumn("CodCat", GetType(System.String), Nothing, MappingType.Element)
            dcCodCat.MaxLength = 4
            Columns.Add(dcCodCat)
            dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, MappingType.Element)
            dcFlagLoc.MaxLength = 1
            Columns.Add(dcFlagLoc)
            dcComune = New DataColumn("Comune", GetType(System.String), Nothing, MappingType.Element)
            dcComune.MaxLength = 40
            Columns.Add(dcComune)
            dcCap = New DataColumn("Cap", GetType(System.String), Nothing, MappingType.Element)
            dcCap.MaxLength = 5
            Columns.Add(dcCap)
            dcSigProv = New DataColumn("SigProv", GetType(System.String), Nothing, MappingType.Element)
            dcSigProv.MaxLength = 2
            Columns.Add(dcSigProv)
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, MappingType.Element)
            dcManuale.MaxLength = 1
            Columns.Add(dcManuale)
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, MappingType.Element)
            dcDataVar.MaxLength = 8
            Columns.Add(dcDataVar)
            ' Sys_Identity is assigned by the table: the first row created gets 1, the next 2, and
            ' so on, even when an earlier row was never added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' The True argument makes this constraint the primary key, which also makes CodCatAgg
            ' non-nullable and is what Rows.Find in FindByKey needs.
            Constraints.Add(New UniqueConstraint("UqcDB_TabAdPrCap", New DataColumn() {dcCodCatAgg}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property CodCatAggColumn() As DataColumn
            Get
                Return dcCodCatAgg
            End Get
        End Property

        Public ReadOnly Property CodCatColumn() As DataColumn
            Get
                Return dcCodCat
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get
        End Property

        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return dcCap
            End Get
        End Property

        Public ReadOnly Property SigProvColumn() As DataColumn
            Get
                Return dcSigProv
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows in every state, including Deleted rows not yet accepted.
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabAdPrCapRow
            Get
                ' Throws IndexOutOfRangeException when index is outside 0 to Count - 1.
                Return CType(Rows(index), _DB_TabAdPrCapRow)
            End Get
        End Property

        Public Overloads Overrides Function Clone() As DataTable
            Dim dt As _DB_TabAdPrCapDataTable

            ' Copies columns and constraints but no rows.
            dt = CType(MyBase.Clone, _DB_TabAdPrCapDataTable)
            dt.InitVars()

            Return dt
        End Function

        ''' <summary>
        ''' The row is detached until Add_DB_TabAdPrCapRow is called, but bridator Sys_Identity value is
        ''' already taken.
        ''' </summary>
        Public Function New_DB_TabAdPrCapRow() As _DB_TabAdPrCapRow
            Return CType(NewRow(), _DB_TabAdPrCapRow)
        End Function

        Public Sub Remove_DB_TabAdPrCapRow(ByVal row As _DB_TabAdPrCapRow)
            ' Rows.Remove deletes and accepts in one step, so the row leaves no Deleted record for
            ' a later update to act on.
            Rows.Remove(row)
        End Sub

        Public Sub Add_DB_TabAdPrCapRow(ByVal row As _DB_TabAdPrCapRow)
            ' Adding runs the primary-key check: a Nothing or duplicate CodCatAgg throws, and the
            ' row stays detached.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the same rows as Count, so Deleted rows appear too and reading their
            ' fields throws.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row created by NewRow passes through here, which is why each row in this table
            ' is a _DB_TabAdPrCapRow.
            Return New _DB_TabAdPrCapRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_DB_TabAdPrCapRow)
        End Function

        Public Function FindByKey(ByVal CodCatAgg As System.String) As _DB_TabAdPrCapRow
            ' Returns Nothing when no row has this key; throws if the table has no primary key, as
            ' when the deserialized schema lacked one.
            Return CType(Rows.Find(New Object() {CodCatAgg}), _DB_TabAdPrCapRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAdPrCapRow
        Inherits DataRowBase


        ''' <summary>
        ''' The owning typed table, captured once at construction; every property uses it to reach
        ''' its column field.
        ''' </summary>
        Private dtDB_TabAdPrCap As _DB_TabAdPrCapDataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)


            ' Me.Table is already set by the builder, so this is the table that called NewRow even
            ' while the row is still detached.
            dtDB_TabAdPrCap = CType(Me.Table, _DB_TabAdPrCapDataTable)

        End Sub

        Public Property FLAG() As System.String
            Get
                ' Each getter reads the cell through the row indexer before the helper runs, so on
                ' a Deleted row it throws DeletedRowInaccessibleException.
                Return GetFieldString(Me(dtDB_TabAdPrCap.FLAGColumn), dtDB_TabAdPrCap.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.FLAGColumn), Value, dtDB_TabAdPrCap.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property CodCatAgg() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CodCatAggColumn), dtDB_TabAdPrCap.CodCatAggColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.CodCatAggColumn), Value, dtDB_TabAdPrCap.CodCatAggColumn.ColumnName)
            End Set
        End Property

        Public Property CodCat() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CodCatColumn), dtDB_TabAdPrCap.CodCatColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.CodCatColumn), Value, dtDB_TabAdPrCap.CodCatColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.FlagLocColumn), dtDB_TabAdPrCap.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.FlagLocColumn), Value, dtDB_TabAdPrCap.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property Comune() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.ComuneColumn), dtDB_TabAdPrCap.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.ComuneColumn), Value, dtDB_TabAdPrCap.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property Cap() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.CapColumn), dtDB_TabAdPrCap.CapColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.CapColumn), Value, dtDB_TabAdPrCap.CapColumn.ColumnName)
            End Set
        End Property

        Public Property SigProv() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.SigProvColumn), dtDB_TabAdPrCap.SigProvColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.SigProvColumn), Value, dtDB_TabAdPrCap.SigProvColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.ManualeColumn), dtDB_TabAdPrCap.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.ManualeColumn), Value, dtDB_TabAdPrCap.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As System.String
            Get
                Return GetFieldString(Me(dtDB_TabAdPrCap.DataVarColumn), dtDB_TabAdPrCap.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dtDB_TabAdPrCap.DataVarColumn), Value, dtDB_TabAdPrCap.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' Read as an Int32 through GetFieldInt; the setter lets callers overwrite the
                ' value the table assigned automatically.
                Return GetFieldInt(Me(dtDB_TabAdPrCap.Sys_IdentityColumn), dtDB_TabAdPrCap.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dtDB_TabAdPrCap.Sys_IdentityColumn), Value, dtDB_TabAdPrCap.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
