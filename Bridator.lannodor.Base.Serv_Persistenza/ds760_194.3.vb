' Declares part of a typed dataset, with its nested table class and row class. The table class
' exposes each column as a read-only DataColumn property. It builds its rows as the typed row
' class through NewRowFromBuilder and looks rows up by a five-value primary key. Each row caches
' its owning typed table when it is built and uses that table's column properties to index itself
' in every typed accessor, reading through GetFieldString or GetFieldlong and writing through
' SetField, each given the current cell value and the column name. Most Long columns come as a
' pair: a read/write property that passes False as the flag, and a read-only overload that takes
' the flag from the caller.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.Common
Imports System.Xml.Serialization

Partial Public Class ds760_194
    Inherits DataSetBase
    Partial Public Class _760_194DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns a DataColumn object held by the table instead of looking
        ''' the column up by name, so the row accessors can index cells by column object with no
        ''' name lookup per access.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc5Column() As DataColumn
            Get
                Return dcME34_EccImpEstc5
            End Get
        End Property
        Public ReadOnly Property ME34_EccImpEstc6Column() As DataColumn
            Get
                Return dcME34_EccImpEstc6
            End Get
        End Property
        Public ReadOnly Property ME34_EccImpEstc7Column() As DataColumn
            Get
                Return dcME34_EccImpEstc7
            End Get
        End Property
        Public ReadOnly Property ME34_EccImpEstc8Column() As DataColumn
            Get
                Return dcME34_EccImpEstc8
            End Get
        End Property
        Public ReadOnly Property ME34_EccImpEstc9Column() As DataColumn
            Get
                Return dcME34_EccImpEstc9
            End Get
        End Property
        ''' <summary>
        ''' These properties follow the same pattern. Because callers hold the column object rather
        ''' than its name, a change to a column's ColumnName does not break code that uses these
        ''' properties.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc2Column() As DataColumn
            Get
                Return dcME35_ImpNazResc2
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc3Column() As DataColumn
            Get
                Return dcME35_ImpNazResc3
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc4Column() As DataColumn
            Get
                Return dcME35_ImpNazResc4
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc5Column() As DataColumn
            Get
                Return dcME35_ImpNazResc5
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc6Column() As DataColumn
            Get
                Return dcME35_ImpNazResc6
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc7Column() As DataColumn
            Get
                Return dcME35_ImpNazResc7
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc8Column() As DataColumn
            Get
                Return dcME35_ImpNazResc8
            End Get
        End Property
        Public ReadOnly Property ME35_ImpNazResc9Column() As DataColumn
            Get
                Return dcME35_ImpNazResc9
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc2Column() As DataColumn
            Get
                Return dcME36_ImpEstResc2
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc3Column() As DataColumn
            Get
                Return dcME36_ImpEstResc3
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc4Column() As DataColumn
            Get
                Return dcME36_ImpEstResc4
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc5Column() As DataColumn
            Get
                Return dcME36_ImpEstResc5
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc6Column() As DataColumn
            Get
                Return dcME36_ImpEstResc6
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc7Column() As DataColumn
            Get
                Return dcME36_ImpEstResc7
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc8Column() As DataColumn
            Get
                Return dcME36_ImpEstResc8
            End Get
        End Property
        Public ReadOnly Property ME36_ImpEstResc9Column() As DataColumn
            Get
                Return dcME36_ImpEstResc9
            End Get
        End Property
        Public ReadOnly Property ME37_TotNazColumn() As DataColumn
            Get
                Return dcME37_TotNaz
            End Get
        End Property
        Public ReadOnly Property ME37_TotEstColumn() As DataColumn
            Get
                Return dcME37_TotEst
            End Get
        End Property
        Public ReadOnly Property ME37_CredColumn() As DataColumn
            Get
                Return dcME37_Cred
            End Get
        End Property
        Public ReadOnly Property ME37_ValRifColumn() As DataColumn
            Get
                Return dcME37_ValRif
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is not one of the FindByKey values, so key lookups never use it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are the last two values in the FindByKey array, so
        ''' their columns must sit in those two positions of the table's primary key.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws. A Deleted row can be
        ''' returned here, and reading its fields then throws DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_194Row
            Get
                Return CType(Me.Rows(index), _760_194Row)
            End Get
        End Property
        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this class. The copy starts with
        ''' no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_194DataTable
            dt = CType(MyBase.Clone, _760_194DataTable)
            ' InitVars is run on the copy so that its column fields are bound against the copy's
            ' own columns before any accessor on it is used.
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so this cast always succeeds. The row
        ''' stays detached until it is passed to Add_760_194Row.
        ''' </summary>
        Public Function New_760_194Row() As _760_194Row
            Return CType(Me.NewRow, _760_194Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright, as Delete followed by AcceptChanges would. No
        ''' deletion is left pending for a later database update.
        ''' </summary>
        Public Sub Remove_760_194Row(ByVal row As _760_194Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table or breaks a constraint, for
        ''' example a primary key value that is already present.
        ''' </summary>
        Public Sub Add_760_194Row(ByVal row As _760_194Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object, so a For Each over the table casts each element to its loop
        ''' variable type.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow and row loading both create rows through this method, so every row in this table
        ''' is a _760_194Row and the casts in Item and New_760_194Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_194Row(builder)
        End Function

        ''' <summary>
        ''' The base table uses this type when it builds typed row arrays, so those arrays hold
        ''' _760_194Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_194Row)
        End Function

        ''' <summary>
        ''' Looks up a row by bridator five-part key. The values must be given in the same order as the
        ''' table's primary key columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_194Row
            ' Rows.Find throws MissingPrimaryKeyException when no primary key is set, and it
            ' returns Nothing when no row matches, which the cast passes through as Nothing. For
            ' example, FindByKey("A", "B", "C", 7, 1) searches for the key array {"A", "B", "C",
            ' 7, 1}.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_194Row)
        End Function

    End Class
    <DebuggerStepThrough()>
    Partial Public Class _760_194Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor and never reassigned. Every accessor in the row depends on
        ''' it pointing at this row's own table.
        ''' </summary>
        Dim dt760_194 As _760_194DataTable

        ''' <summary>
        ''' Friend, so code outside this assembly cannot build rows directly and has to go through
        ''' the table's New_760_194Row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once. Every accessor below reads bridator columns through it
            ' instead of casting Table on each call.
            Me.dt760_194 = CType(Me.Table, _760_194DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the raw cell value, which may be DBNull. GetFieldString
                ' receives that value together with the column name and produces the string that
                ' is returned.
                Return Me.GetFieldString(Me(Me.dt760_194.FLAGColumn), Me.dt760_194.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets its arguments in the order old cell value, new value, column name.
                ' Every setter in this class uses the same order.
                Me.SetField(Me(Me.dt760_194.FLAGColumn), value, Me.dt760_194.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three FindByKey values. Writing
        ''' them on a row already in the table changes that row's key, and the table's primary key
        ''' constraint still applies to the new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ChiavePadreColumn), Me.dt760_194.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ChiavePadreColumn), value, Me.dt760_194.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ChiaveCustomColumn), Me.dt760_194.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ChiaveCustomColumn), value, Me.dt760_194.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ChiaveMovColumn), Me.dt760_194.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ChiaveMovColumn), value, Me.dt760_194.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String columns outside the key follow the same read and write path as FLAG, with no
        ''' conversion beyond what GetFieldString does.
        ''' </summary>
        Public Property ME27_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ME27_CodFisColumn), Me.dt760_194.ME27_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ME27_CodFisColumn), value, Me.dt760_194.ME27_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ME27_FisEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ME27_FisEstColumn), Me.dt760_194.ME27_FisEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ME27_FisEstColumn), value, Me.dt760_194.ME27_FisEstColumn.ColumnName)
            End Set
        End Property

        Public Property ME28_Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_194.ME28_AnnoColumn), Me.dt760_194.ME28_AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_194.ME28_AnnoColumn), value, Me.dt760_194.ME28_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as GetFieldlong's third argument. Callers
        ''' that need the other value use the overload below, which reads the same cell.
        ''' </summary>
        Public Property ME28_ReddEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ReddEstColumn), Me.dt760_194.ME28_ReddEstColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_ReddEstColumn), value, Me.dt760_194.ME28_ReddEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload because its parameter list differs. It is read-only, so writes
        ''' always go through the parameterless property. For example, row.ME28_ReddEst(True) and
        ''' row.ME28_ReddEst read the same cell and differ only in the flag passed on.
        ''' </summary>
        Public ReadOnly Property ME28_ReddEst(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ReddEstColumn), Me.dt760_194.ME28_ReddEstColumn.ColumnName, bolNegative)

            End Get

        End Property
        ''' <summary>
        ''' The same Long pair as ME28_ReddEst. The setter stores the Long value unchanged through
        ''' SetField, and the flag affects reads only.
        ''' </summary>
        Public Property ME28_ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ImpEstColumn), Me.dt760_194.ME28_ImpEstColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_ImpEstColumn), value, Me.dt760_194.ME28_ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ImpEstColumn), Me.dt760_194.ME28_ImpEstColumn.ColumnName, bolNegative)

            End Get

        End Property
        Public Property ME28_ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ReddCompColumn), Me.dt760_194.ME28_ReddCompColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_ReddCompColumn), value, Me.dt760_194.ME28_ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ReddCompColumn), Me.dt760_194.ME28_ReddCompColumn.ColumnName, bolNegative)

            End Get

        End Property
        ''' <summary>
        ''' The read/write form fixes the flag at False. Code that compares this value against the
        ''' one from the overload should pass the same flag to both.
        ''' </summary>
        Public Property ME28_CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_CrArt165Column), Me.dt760_194.ME28_CrArt165Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_CrArt165Column), value, Me.dt760_194.ME28_CrArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_CrArt165Column), Me.dt760_194.ME28_CrArt165Column.ColumnName, bolNegative)

            End Get

        End Property
        Public Property ME28_ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ImpLordaColumn), Me.dt760_194.ME28_ImpLordaColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_ImpLordaColumn), value, Me.dt760_194.ME28_ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_ImpLordaColumn), Me.dt760_194.ME28_ImpLordaColumn.ColumnName, bolNegative)

            End Get

        End Property
        ''' <summary>
        ''' The getter passes False, so reading with the parameterless property and with
        ''' ME28_EccImpNaz(False) goes through the same GetFieldlong call.
        ''' </summary>
        Public Property ME28_EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazColumn), Me.dt760_194.ME28_EccImpNazColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_EccImpNazColumn), value, Me.dt760_194.ME28_EccImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazColumn), Me.dt760_194.ME28_EccImpNazColumn.ColumnName, bolNegative)

            End Get

        End Property
        Public Property ME28_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpEstColumn), Me.dt760_194.ME28_EccImpEstColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_194.ME28_EccImpEstColumn), value, Me.dt760_194.ME28_EccImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME28_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpEstColumn), Me.dt760_194.ME28_EccImpEstColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' The setter reads the current cell value just before the write and hands it to SetField
        ''' first, matching the other setters.
        ''' </summary>
        Public Property ME28_EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazPrecColumn), Me.dt760_194.ME28_EccImpNazPrecColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_194.ME28_EccImpNazPrecColumn), value, Me.dt760_194.ME28_EccImpNazPrecColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property ME28_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazPrecColumn), Me.dt760_194.ME28_EccImpNazPrecColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' Follows the same pair pattern. The value passed in the overload goes to GetFieldlong
        ''' unchanged.
        ''' </summary>
        Public Property ME28_EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazNegColumn), Me.dt760_194.ME28_EccImpNazNegColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_194.ME28_EccImpNazNegColumn), value, Me.dt760_194.ME28_EccImpNazNegColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property ME28_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpNazNegColumn), Me.dt760_194.ME28_EccImpNazNegColumn.ColumnName, bolNegative)

            End Get

        End Property
        ''' <summary>
        ''' Reads and writes the same column through both forms. Only the third argument to
        ''' GetFieldlong differs between them.
        ''' </summary>
        Public Property ME28_CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_CrEccNazPrecColumn), Me.dt760_194.ME28_CrEccNazPrecColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_194.ME28_CrEccNazPrecColumn), value, Me.dt760_194.ME28_CrEccNazPrecColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property ME28_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_CrEccNazPrecColumn), Me.dt760_194.ME28_CrEccNazPrecColumn.ColumnName, bolNegative)

            End Get

        End Property
        ''' <summary>
        ''' Read/write like its neighbours, passing False as the flag on every read.
        ''' </summary>
        Public Property ME28_EccImpEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_194.ME28_EccImpEstPrecColumn), Me.dt760_194.ME28_EccImpEstPrecColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_194.ME28_EccImpEstPrecColumn), value, Me.dt760_194.ME28_EccImpEstPrecColumn.ColumnName)

            End Set
        End Property

    End Class

End Class
