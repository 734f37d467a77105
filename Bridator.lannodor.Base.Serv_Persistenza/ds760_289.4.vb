' Defines a typed table and row pair nested in the ds760_289 dataset class. The table hands out
' its columns through cached DataColumn fields and offers typed row access by index, add and
' remove, enumeration, and lookup by a five-part key. NewRowFromBuilder and GetRowType make every
' row the table builds a _760_289Row. Each row keeps a reference to its table and reaches every
' cell through that table's column properties. Reads go to the base helpers GetFieldString,
' GetFieldlong or GetFieldDec, and writes go to SetField; each call gets the current cell value
' and the column name. A row made with New_760_289Row stays detached until Add_760_289Row puts it
' in Rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports System.ComponentModel

Partial Public Class ds760_289
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_289DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' Returns a DataColumn held in a field of this instance instead of looking the column up
        ''' by name in Columns. Every column property here follows this pattern, and the row
        ''' accessors use these getters to address their cells.
        ''' </summary>
        Public ReadOnly Property NE26_ImpEstResc8Column() As DataColumn
            Get
                Return Me.dcNE26_ImpEstResc8
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc9Column() As DataColumn
            Get
                Return Me.dcNE26_ImpEstResc9
            End Get
        End Property
        
        Public ReadOnly Property NE27_TotNazColumn() As DataColumn
            Get
                Return Me.dcNE27_TotNaz
            End Get
        End Property
        
        Public ReadOnly Property NE27_TotEstColumn() As DataColumn
            Get
                Return Me.dcNE27_TotEst
            End Get
        End Property
        
        Public ReadOnly Property NE27_CredColumn() As DataColumn
            Get
                Return Me.dcNE27_Cred
            End Get
        End Property
        
        Public ReadOnly Property NE27_ValRifColumn() As DataColumn
            Get
                Return Me.dcNE27_ValRif
            End Get
        End Property
        
        Public ReadOnly Property NE27_QuoImpBranchColumn() As DataColumn
            Get
                Return Me.dcNE27_QuoImpBranch
            End Get
        End Property
        
        Public ReadOnly Property NC1Column() As DataColumn
            Get
                Return Me.dcNC1
            End Get
        End Property
        
        Public ReadOnly Property NC2Column() As DataColumn
            Get
                Return Me.dcNC2
            End Get
        End Property
        
        Public ReadOnly Property NC3Column() As DataColumn
            Get
                Return Me.dcNC3
            End Get
        End Property
        
        Public ReadOnly Property NC4Column() As DataColumn
            Get
                Return Me.dcNC4
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so it counts rows in every state, including rows marked Deleted that
        ''' have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based, and an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder builds every row as a
        ''' _760_289Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_289Row
            Get
                Return CType(Me.Rows(index),_760_289Row)
            End Get
        End Property
        
        ''' <summary>
        ''' MyBase.Clone copies the schema only, not the rows. The cast assumes that copy is an
        ''' instance of this same type.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_289DataTable = CType(MyBase.Clone,_760_289DataTable)
            ' InitVars runs on the copy, not on Me, because the column properties return fields of
            ' the instance they are called on.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds. The row starts
        ''' Detached with the column defaults, and it is neither counted nor found by FindByKey
        ''' until Add_760_289Row adds it.
        ''' </summary>
        Public Function New_760_289Row() As _760_289Row
            Return CType(Me.NewRow,_760_289Row)
        End Function
        
        ''' <summary>
        ''' DataRowCollection.Remove acts like Delete followed by AcceptChanges for that row. The
        ''' row leaves the collection at once, and no Deleted-state row is left behind for change
        ''' tracking.
        ''' </summary>
        Public Sub Remove_760_289Row(ByVal row As _760_289Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Passing Nothing throws ArgumentNullException, and a row that already belongs to this or
        ''' another table throws ArgumentException. A row that breaks a constraint, such as a
        ''' duplicate primary key, throws ConstraintException.
        ''' </summary>
        Public Sub Add_760_289Row(ByVal row As _760_289Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows typed as Object, each of them a _760_289Row. Adding or removing rows
        ''' while a For Each runs over this enumerator throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it makes a row, both from NewRow and while loading data,
        ''' so no other row type can enter this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_289Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which type to use for the row arrays it allocates, so arrays it returns,
        ''' for example from Select, hold _760_289Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_289Row)
        End Function
        
        ''' <summary>
        ''' Rows.Find matches the array against the table's PrimaryKey columns one position at a
        ''' time, so the five values must follow the key's column order. For example,
        ''' FindByKey("P1", "C1", "M1", 12, 3) returns the row whose key columns hold P1, C1, M1, 12
        ''' and 3 in that order, or Nothing if none do.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_289Row
            ' Find throws MissingPrimaryKeyException when the table has no primary key, and
            ' ArgumentException when the key does not have exactly five columns.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_760_289Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_289Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Declared Friend, so code outside this assembly obtains rows through New_760_289Row
        ''' rather than constructing them.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table once. Every accessor below reaches bridator column through
            ' it, and a detached row still keeps the table that built it.
            Me.dt760_289 = CType(Me.Table,_760_289DataTable)
        End Sub
        
        
        ''' <summary>
        ''' Each getter reads Me(column), which yields the current cell value as Object, and passes
        ''' it with the column name to a base helper whose result becomes the property value.
        ''' Reading a row in the Deleted state throws DeletedRowInaccessibleException before the
        ''' helper is reached.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.FLAGColumn), Me.dt760_289.FLAGColumn.ColumnName)
            End Get
            Set
                ' The setter reads the current value first and hands SetField that value, the new
                ' value and the column name. A write on a Deleted row therefore fails at the same
                ' indexer as a read.
                Me.SetField(Me(Me.dt760_289.FLAGColumn), value, Me.dt760_289.FLAGColumn.ColumnName)
            End Set
        End Property
        
        
        ''' <summary>
        ''' FindByKey takes ChiavePadre, ChiaveCustom and ChiaveMov, under these same names, as its
        ''' first three arguments. Editing one of these on a row already in the table changes what
        ''' FindByKey returns for it.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.ChiavePadreColumn), Me.dt760_289.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.ChiavePadreColumn), value, Me.dt760_289.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.ChiaveCustomColumn), Me.dt760_289.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.ChiaveCustomColumn), value, Me.dt760_289.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.ChiaveMovColumn), Me.dt760_289.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.ChiaveMovColumn), value, Me.dt760_289.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        
        ''' <summary>
        ''' String fields such as this one are read with GetFieldString and have no overload with a
        ''' bolNegative flag.
        ''' </summary>
        Public Property NEArt8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NEArt8Column), Me.dt760_289.NEArt8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NEArt8Column), value, Me.dt760_289.NEArt8Column.ColumnName)
            End Set
        End Property
        
        
        Public Property NE1_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE1_CodFisColumn), Me.dt760_289.NE1_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE1_CodFisColumn), value, Me.dt760_289.NE1_CodFisColumn.ColumnName)
            End Set
        End Property
        
        
        Public Property NE2_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE2_CodEstColumn), Me.dt760_289.NE2_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_CodEstColumn), value, Me.dt760_289.NE2_CodEstColumn.ColumnName)
            End Set
        End Property
        
        
        ''' <summary>
        ''' NE2_Anno is typed String, not numeric, so it goes through GetFieldString and, like the
        ''' other string fields, has no bolNegative overload.
        ''' </summary>
        Public Property NE2_Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE2_AnnoColumn), Me.dt760_289.NE2_AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_AnnoColumn), value, Me.dt760_289.NE2_AnnoColumn.ColumnName)
            End Set
        End Property
        
        
        ''' <summary>
        ''' Long fields come in pairs. This read/write property calls GetFieldlong with two
        ''' arguments, and the read-only overload that follows adds bolNegative; both address the
        ''' same column.
        ''' </summary>
        Public Property NE2_ReddEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ReddEstColumn), Me.dt760_289.NE2_ReddEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_ReddEstColumn), value, Me.dt760_289.NE2_ReddEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' There is no setter that takes the flag, so writes always go through the parameterless
        ''' property. The flag is forwarded unchanged, and its effect is decided inside
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NE2_ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ReddEstColumn), Me.dt760_289.NE2_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Same pair pattern as NE2_ReddEst, applied to the NE2_ImpEst column.
        ''' </summary>
        Public Property NE2_ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ImpEstColumn), Me.dt760_289.NE2_ImpEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_ImpEstColumn), value, Me.dt760_289.NE2_ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ImpEstColumn), Me.dt760_289.NE2_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        Public Property NE2_ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ReddCompColumn), Me.dt760_289.NE2_ReddCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_ReddCompColumn), value, Me.dt760_289.NE2_ReddCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ReddCompColumn), Me.dt760_289.NE2_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Follows the same Long pair pattern: a read/write property plus a read-only overload that
        ''' forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public Property NE2_CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_CrArt165Column), Me.dt760_289.NE2_CrArt165Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_CrArt165Column), value, Me.dt760_289.NE2_CrArt165Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_CrArt165Column), Me.dt760_289.NE2_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        
        
        Public Property NE2_ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ImpLordaColumn), Me.dt760_289.NE2_ImpLordaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_ImpLordaColumn), value, Me.dt760_289.NE2_ImpLordaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_ImpLordaColumn), Me.dt760_289.NE2_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Decimal rather than Long, so it is read with GetFieldDec. Bridator bolNegative overload
        ''' passes the flag to that method in the same way.
        ''' </summary>
        Public Property NE2_Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_289.NE2_AliquotaColumn), Me.dt760_289.NE2_AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_AliquotaColumn), value, Me.dt760_289.NE2_AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_289.NE2_AliquotaColumn), Me.dt760_289.NE2_AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' NE2_EccImpNaz, NE2_EccImpEst and the columns after them are separate columns, each with
        ''' its own read/write property and flag overload over the same helper calls.
        ''' </summary>
        Public Property NE2_EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazColumn), Me.dt760_289.NE2_EccImpNazColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_EccImpNazColumn), value, Me.dt760_289.NE2_EccImpNazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazColumn), Me.dt760_289.NE2_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        Public Property NE2_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpEstColumn), Me.dt760_289.NE2_EccImpEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_EccImpEstColumn), value, Me.dt760_289.NE2_EccImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpEstColumn), Me.dt760_289.NE2_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' NE2_EccImpNazPrec has its own column and does not read or write NE2_EccImpNaz; each pair
        ''' touches only the column named in its calls.
        ''' </summary>
        Public Property NE2_EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazPrecColumn), Me.dt760_289.NE2_EccImpNazPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_EccImpNazPrecColumn), value, Me.dt760_289.NE2_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazPrecColumn), Me.dt760_289.NE2_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' NE2_EccImpNazNeg is a column of its own. Its bolNegative overload forwards the flag to
        ''' GetFieldlong just as the other Long pairs do.
        ''' </summary>
        Public Property NE2_EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazNegColumn), Me.dt760_289.NE2_EccImpNazNegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_EccImpNazNegColumn), value, Me.dt760_289.NE2_EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE2_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_EccImpNazNegColumn), Me.dt760_289.NE2_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        ''' <summary>
        ''' A new column needs a field in the table, a Column property like those above, and a
        ''' property pair here that uses the GetField helper matching its type plus SetField with
        ''' that column's name.
        ''' </summary>
        Public Property NE2_CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_CrEccNazPrecColumn), Me.dt760_289.NE2_CrEccNazPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE2_CrEccNazPrecColumn), value, Me.dt760_289.NE2_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag overload returns the same column as NE2_CrEccNazPrec above. Only the extra
        ''' bolNegative argument passed to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property NE2_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE2_CrEccNazPrecColumn), Me.dt760_289.NE2_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
