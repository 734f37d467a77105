' Defines a typed DataSet that holds one table, DB_TabMaDirCam, with a nested typed table class
' and typed row class over eight columns. On normal construction the dataset builds the table
' itself. When deserialized, it rebuilds the table from the XML schema stored in the serialization
' info, merges that schema in, and then loads the row data. After any step that puts new table or
' column objects in place (deserialization, Clone), InitVars must run so the cached table and
' column fields point at the current objects. The typed row properties read and write through
' those cached columns, and ChiavePadre acts as the primary key that FindByKey searches.
Option Strict On
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsDB_TabMaDirCam
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the single table. It is set by InitClass or InitVars and returned by the
    ''' _DB_TabMaDirCam property, so it stays Nothing until one of them has run.
    ''' </summary>
    Private dtDB_TabMaDirCam As _DB_TabMaDirCamDataTable
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    ''' <summary>
    ''' Deserialization constructor. When the info carries a schema string, the table is recreated
    ''' from that schema instead of through InitClass, so its columns match what was serialized;
    ''' otherwise a fresh empty table is built.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            Dim dsTemp As DataSet = New DataSet
            dsTemp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (dsTemp.Tables("DB_TabMaDirCam")) Is Nothing) Then
                ' The table constructor used here copies only the name; the columns arrive through
                ' the Merge below, whose MissingSchemaAction.Add adds them to the typed table.
                Me.Tables.Add(New _DB_TabMaDirCamDataTable(dsTemp.Tables("DB_TabMaDirCam")))
            End If
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' Merge brings in the schema's columns and constraints. InitVars must follow, because
            ' the column fields are still Nothing until it binds them by name.
            Me.Merge(dsTemp, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' Loads the serialized row data last, so the rows land in columns that already exist.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the table field by name after tables were replaced. If the table is missing, the
    ''' field stays Nothing and column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtDB_TabMaDirCam = CType(Me.Tables("DB_TabMaDirCam"),_DB_TabMaDirCamDataTable)
        If (Not (Me.dtDB_TabMaDirCam) Is Nothing) Then
            Me.dtDB_TabMaDirCam.InitVars
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabMaDirCam"
        ' With constraints enforced, the ChiavePadre key is checked on every row add or key
        ' change.
        Me.EnforceConstraints = true
        Me.dtDB_TabMaDirCam = New _DB_TabMaDirCamDataTable
        Me.Tables.Add(Me.dtDB_TabMaDirCam)
    End Sub
    ''' <summary>
    ''' Tables and Relations are not persisted as properties; their structure travels as the schema
    ''' inside the serialization data instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    ''' <summary>
    ''' Scans the tables for one whose runtime type equals objtype exactly, so a subclass does not
    ''' match. It returns that table cast to DataTableBase, or Nothing when no table matches. For
    ''' example, passing GetType(_DB_TabMaDirCamDataTable) returns the single table here.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each tb As DataTable In Me.Tables
            If (tb.GetType = objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _DB_TabMaDirCam() As _DB_TabMaDirCamDataTable
        Get
            Return Me.dtDB_TabMaDirCam
        End Get
    End Property
    ''' <summary>
    ''' The copy's private table field must be rebound from the copy's own Tables collection, which
    ''' InitVars does before the copy is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabMaDirCam = CType(MyBase.Clone,dsDB_TabMaDirCam)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. Its column fields are filled either by InitClass for a new table or by InitVars
    ''' after columns come from a schema or a clone, and every row property depends on those fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _DB_TabMaDirCamDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcProvincia As DataColumn
        Private dcMaggOrd As DataColumn
        Private dcMaggSpe As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn
        Friend Sub New()
            MyBase.New("DB_TabMaDirCam")
            Me.InitClass
            ' Values consumed by DataTableBase. Both constructors assign the same values, so a
            ' change here must be repeated in the other constructor.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Creates a table with only the given name and no columns. InitVars must run once the
        ''' columns are supplied, as the dataset's deserialization constructor does after Merge.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Looks columns up by name. A name that is not present leaves its field Nothing, and the
        ''' matching row property then has no column to index with.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcProvincia = Me.Columns("Provincia")
            Me.dcMaggOrd = Me.Columns("MaggOrd")
            Me.dcMaggSpe = Me.Columns("MaggSpe")
            Me.dcManuale = Me.Columns("Manuale")
            Me.dcDataVar = Me.Columns("DataVar")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits the stored string length; assigning a longer value, such as a
            ' two-character FLAG, throws an ArgumentException.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 2
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcProvincia = New DataColumn("Provincia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvincia.MaxLength = 40
            Me.Columns.Add(Me.dcProvincia)
            Me.dcMaggOrd = New DataColumn("MaggOrd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggOrd)
            Me.dcMaggSpe = New DataColumn("MaggSpe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMaggSpe)
            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
            Me.Columns.Add(Me.dcManuale)
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
            Me.Columns.Add(Me.dcDataVar)
            ' Auto-incremented from seed 1 by step 1, so the first three rows created get 1, 2 and
            ' 3 unless a value is set explicitly. Nulls are refused.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' The final True makes ChiavePadre the primary key, which also disallows nulls. While
            ' constraints are enforced, adding a second row with the same ChiavePadre throws a
            ' ConstraintException, and FindByKey depends on this key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcDB_TabMaDirCam", New DataColumn() {Me.dcChiavePadre}, true))
        End Sub
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ProvinciaColumn() As DataColumn
            Get
                Return Me.dcProvincia
            End Get
        End Property
        Public ReadOnly Property MaggOrdColumn() As DataColumn
            Get
                Return Me.dcMaggOrd
            End Get
        End Property
        Public ReadOnly Property MaggSpeColumn() As DataColumn
            Get
                Return Me.dcMaggSpe
            End Get
        End Property
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Counts every row in the Rows collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(index As Integer) As _DB_TabMaDirCamRow
            Get
                Return CType(Me.Rows(index),_DB_TabMaDirCamRow)
            End Get
        End Property
        ''' <summary>
        ''' Rebinds the copy's column fields from its own Columns collection, so the copy's rows do
        ''' not use this table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabMaDirCamDataTable = CType(MyBase.Clone,_DB_TabMaDirCamDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached
        ''' until Add_DB_TabMaDirCamRow is called.
        ''' </summary>
        Public Function New_DB_TabMaDirCamRow() As _DB_TabMaDirCamRow
            Return CType(Me.NewRow,_DB_TabMaDirCamRow)
        End Function
        Public Sub Remove_DB_TabMaDirCamRow(row As _DB_TabMaDirCamRow)
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_DB_TabMaDirCamRow(row As _DB_TabMaDirCamRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows, so each item is typed as DataRow and needs a cast to
        ''' _DB_TabMaDirCamRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Called by NewRow and by row loading, so every row in this table is a _DB_TabMaDirCamRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _DB_TabMaDirCamRow(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabMaDirCamRow)
        End Function
        ''' <summary>
        ''' Searches by primary key value and returns Nothing when no row has that ChiavePadre.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String) As _DB_TabMaDirCamRow
            Return CType(Me.Rows.Find(New Object(){ChiavePadre}),_DB_TabMaDirCamRow)
        End Function
    End Class
    ''' <summary>
    ''' Typed row. Each property reaches its cell through the owning table's cached column, so the
    ''' table's column fields must be bound before any property is used.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _DB_TabMaDirCamRow
        Inherits DataRowBase
        Private dtDB_TabMaDirCam As _DB_TabMaDirCamDataTable
        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so each property can reach its typed column. The cast holds
            ' because rows are built only by this table's NewRowFromBuilder.
            Me.dtDB_TabMaDirCam = CType(Me.Table,_DB_TabMaDirCamDataTable)
        End Sub
        Public Property FLAG() As String
            Get
                ' Each getter passes the raw cell value and the column name to a DataRowBase
                ' helper. Each setter passes the cell, the new value and the column name to
                ' SetField.
                Return Me.GetFieldString(Me(Me.dtDB_TabMaDirCam.FLAGColumn), Me.dtDB_TabMaDirCam.FLAGColumn.ColumnName)
            End Get
            Set (Value As String)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.FLAGColumn), value, Me.dtDB_TabMaDirCam.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabMaDirCam.ChiavePadreColumn), Me.dtDB_TabMaDirCam.ChiavePadreColumn.ColumnName)
            End Get
            Set (Value As String)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.ChiavePadreColumn), value, Me.dtDB_TabMaDirCam.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property Provincia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabMaDirCam.ProvinciaColumn), Me.dtDB_TabMaDirCam.ProvinciaColumn.ColumnName)
            End Get
            Set (Value As String)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.ProvinciaColumn), value, Me.dtDB_TabMaDirCam.ProvinciaColumn.ColumnName)
            End Set
        End Property
        Public Property MaggOrd() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtDB_TabMaDirCam.MaggOrdColumn), Me.dtDB_TabMaDirCam.MaggOrdColumn.ColumnName, false)
            End Get
            Set (Value As System.Decimal)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.MaggOrdColumn), value, Me.dtDB_TabMaDirCam.MaggOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that passes bolNegative straight to GetFieldDec; the parameterless MaggOrd
        ''' always passes False.
        ''' </summary>
        Public ReadOnly Property MaggOrd([bolNegative] As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtDB_TabMaDirCam.MaggOrdColumn), Me.dtDB_TabMaDirCam.MaggOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MaggSpe() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtDB_TabMaDirCam.MaggSpeColumn), Me.dtDB_TabMaDirCam.MaggSpeColumn.ColumnName, false)
            End Get
            Set (Value As System.Decimal)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.MaggSpeColumn), value, Me.dtDB_TabMaDirCam.MaggSpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the MaggOrd overload, applied to the MaggSpe column.
        ''' </summary>
        Public ReadOnly Property MaggSpe([bolNegative] As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtDB_TabMaDirCam.MaggSpeColumn), Me.dtDB_TabMaDirCam.MaggSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Manuale() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabMaDirCam.ManualeColumn), Me.dtDB_TabMaDirCam.ManualeColumn.ColumnName)
            End Get
            Set (Value As String)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.ManualeColumn), value, Me.dtDB_TabMaDirCam.ManualeColumn.ColumnName)
            End Set
        End Property
        Public Property DataVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabMaDirCam.DataVarColumn), Me.dtDB_TabMaDirCam.DataVarColumn.ColumnName)
            End Get
            Set (Value As String)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.DataVarColumn), value, Me.dtDB_TabMaDirCam.DataVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column auto-increments, so a new row already carries a value before this setter is
        ''' used. Setting it replaces that generated number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtDB_TabMaDirCam.Sys_IdentityColumn), Me.dtDB_TabMaDirCam.Sys_IdentityColumn.ColumnName)
            End Get
            Set (Value As Integer)
                Me.SetField(Me(Me.dtDB_TabMaDirCam.Sys_IdentityColumn), value, Me.dtDB_TabMaDirCam.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
