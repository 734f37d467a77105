Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each column is exposed as a pair: this read-write property and a read-only overload that
        ''' takes a sign flag. Visual Basic requires Overloads on every member of a name once one
        ''' member has it, so add or remove the keyword on the whole pair.
        ''' </summary>
        Public Overloads Property PerdNoC_DaRHPart() As Long
            Get
                ' The plain getter always passes False, so PerdNoC_DaRHPart and
                ' PerdNoC_DaRHPart(False) return the same value. Callers who want the other sign
                ' handling must use the overload. Reading the cell by DataColumn throws
                ' ArgumentException if the column belongs to another table, and
                ' DeletedRowInaccessibleException if the row is deleted.
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value is read and passed to SetField along with the new one, so
                ' this read always happens before any write. On a deleted row the setter therefore
                ' fails on that read.
                Me.SetField(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), Value, Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter. Every write goes through the parameterless property,
        ''' whichever flag is later used to read the value back.
        ''' </summary>
        Public Overloads ReadOnly Property PerdNoC_DaRHPart(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged. What it does to the returned value is
                ' decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This pair and every pair below follow the PerdNoC_DaRHPart pattern; only the column
        ''' differs. Both the column object and bridator ColumnName are passed on each call, so they must
        ''' name the same column. When adding a column, copy a whole pair and change the column in
        ''' every place in all three accessors.
        ''' </summary>
        Public Overloads Property N13_S184c4() As Long
            Get
                ' The indexer returns the cell as an untyped Object, so GetFieldlong gets whatever
                ' the cell holds, including DBNull.Value for an empty cell. Turning that into a
                ' Long happens inside GetFieldlong, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_S184c4Column), Me.dt760_027.N13_S184c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) returns the proposed value while the row is inside an edit begun with
                ' BeginEdit, and the current value otherwise. So the old value handed to SetField
                ' is the one last written in the same edit, not the value loaded from the source.
                Me.SetField(Me(Me.dt760_027.N13_S184c4Column), Value, Me.dt760_027.N13_S184c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A call with any Boolean argument, such as N13_S184c4(True), binds to this overload.
        ''' Because it is ReadOnly, an assignment like row.N13_S184c4(True) = 5 does not compile.
        ''' </summary>
        Public Overloads ReadOnly Property N13_S184c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_S184c4Column), Me.dt760_027.N13_S184c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13c1() As Long
            Get
                ' The column name comes from the DataColumn object at call time rather than from a
                ' string literal. If the table's column is renamed, the name passed to
                ' GetFieldlong still matches the cell being read.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1Column), Me.dt760_027.N13c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object is fetched twice here, once for the indexer and once for
                ' ColumnName. Both expressions must name N13c1Column, or SetField would compare
                ' one column's value while being told another's name.
                Me.SetField(Me(Me.dt760_027.N13c1Column), Value, Me.dt760_027.N13c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag can be a run-time variable. Row.N13c1(flag) reads the same cell as the
                ' plain getter, and only the value of flag differs between the two calls.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1Column), Me.dt760_027.N13c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUpColumn), Me.dt760_027.N13StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long, so an Integer argument widens to it implicitly. With Option
                ' Strict On, a Double or Decimal argument must be converted explicitly before it
                ' reaches this setter. A value outside the Long range fails in that conversion,
                ' before SetField is called.
                Me.SetField(Me(Me.dt760_027.N13StartUpColumn), Value, Me.dt760_027.N13StartUpColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUpColumn), Me.dt760_027.N13StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13ACE() As Long
            Get
                ' N13ACE is read from its own cell only. No other property in this class reads or
                ' writes N13ACEColumn.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACEColumn), Me.dt760_027.N13ACEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N13ACEColumn), Value, Me.dt760_027.N13ACEColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACEColumn), Me.dt760_027.N13ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13DivSuccMan() As Long
            Get
                ' N13DivSuccMan and N13DivSucc are two separate columns. Writing one leaves the
                ' other unchanged, so any relation between them has to be kept by the caller
                ' setting both.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccManColumn), Me.dt760_027.N13DivSuccManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only N13DivSuccManColumn is touched here. For example, setting N13DivSuccMan to
                ' 300 while N13DivSucc holds 250 leaves N13DivSucc reading 250.
                Me.SetField(Me(Me.dt760_027.N13DivSuccManColumn), Value, Me.dt760_027.N13DivSuccManColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13DivSuccMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccManColumn), Me.dt760_027.N13DivSuccManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13DivSucc() As Long
            Get
                ' This getter reads N13DivSuccColumn alone. A value written through N13DivSuccMan
                ' is never seen through this property.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccColumn), Me.dt760_027.N13DivSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N13DivSuccColumn), Value, Me.dt760_027.N13DivSuccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccColumn), Me.dt760_027.N13DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13Legge112Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112ManColumn), Me.dt760_027.N13Legge112ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the DivSucc pair, N13Legge112Man writes only its own column. N13Legge112
                ' keeps its stored value after this setter runs.
                Me.SetField(Me(Me.dt760_027.N13Legge112ManColumn), Value, Me.dt760_027.N13Legge112ManColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13Legge112Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112ManColumn), Me.dt760_027.N13Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13Legge112() As Long
            Get
                ' Reads N13Legge112Column only. The Man variant above has no effect on what this
                ' returns.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Column), Me.dt760_027.N13Legge112Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N13Legge112Column), Value, Me.dt760_027.N13Legge112Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Column), Me.dt760_027.N13Legge112Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13Lib() As Long
            Get
                ' N13Lib follows the same one-column read. Its value depends only on what was last
                ' stored in N13LibColumn.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13LibColumn), Me.dt760_027.N13LibColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N13LibColumn), Value, Me.dt760_027.N13LibColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N13Lib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13LibColumn), Me.dt760_027.N13LibColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13() As Long
            Get
                ' N13 is read straight from its own cell, not computed from the N13-prefixed
                ' properties above. For example, if N13c1 changes from 10 to 15, N13 still returns
                ' its earlier stored value until N13 itself is set.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Column), Me.dt760_027.N13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting N13 writes only N13Column. The component columns such as N13c1 or N13Lib
                ' are not adjusted to match.
                Me.SetField(Me(Me.dt760_027.N13Column), Value, Me.dt760_027.N13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of N13 uses the same single cell as the plain getter. Passing True does
        ''' not bring in any of the other N13 columns.
        ''' </summary>
        Public Overloads ReadOnly Property N13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Column), Me.dt760_027.N13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14DaRF() As Long
            Get
                ' The N14 group begins here with the same accessor shape. N14DaRF reads only
                ' N14DaRFColumn, and its ImpEst counterpart further down is a different cell.
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFColumn), Me.dt760_027.N14DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N14DaRFColumn), Value, Me.dt760_027.N14DaRFColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFColumn), Me.dt760_027.N14DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGColumn), Me.dt760_027.N14DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing N14DaRG changes only N14DaRGColumn. N14DaRGImpEst keeps whatever it held
                ' before.
                Me.SetField(Me(Me.dt760_027.N14DaRGColumn), Value, Me.dt760_027.N14DaRGColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGColumn), Me.dt760_027.N14DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLColumn), Me.dt760_027.N14DaRLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter for N14DaRL reads the current N14DaRL cell first. On a deleted row
                ' the call therefore fails on that read before anything is stored.
                Me.SetField(Me(Me.dt760_027.N14DaRLColumn), Value, Me.dt760_027.N14DaRLColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLColumn), Me.dt760_027.N14DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14H() As Long
            Get
                ' N14H reads only its own column. No other N14 property is combined into the
                ' result here.
                Return Me.GetFieldlong(Me(Me.dt760_027.N14HColumn), Me.dt760_027.N14HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N14HColumn), Value, Me.dt760_027.N14HColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14HColumn), Me.dt760_027.N14HColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14F() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14FColumn), Me.dt760_027.N14FColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' N14F writes only N14FColumn. Values such as N14H or the three DaR columns are
                ' left untouched.
                Me.SetField(Me(Me.dt760_027.N14FColumn), Value, Me.dt760_027.N14FColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14F(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload, this one has no setter. To change N14F, callers
                ' assign through the parameterless N14F.
                Return Me.GetFieldlong(Me(Me.dt760_027.N14FColumn), Me.dt760_027.N14FColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The ImpEst columns are separate from N14DaRF, N14DaRG and N14DaRL above. Each property
        ''' reads and writes only bridator own column, so setting one never changes the other.
        ''' </summary>
        Public Overloads Property N14DaRFImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFImpEstColumn), Me.dt760_027.N14DaRFImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and its name both come from N14DaRFImpEstColumn. When copying
                ' this pair for a new ImpEst column, all six references across the three accessors
                ' must be changed together.
                Me.SetField(Me(Me.dt760_027.N14DaRFImpEstColumn), Value, Me.dt760_027.N14DaRFImpEstColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRFImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFImpEstColumn), Me.dt760_027.N14DaRFImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14DaRGImpEst() As Long
            Get
                ' Reads N14DaRGImpEstColumn through the same indexer. An exception raised for a
                ' deleted row or a foreign column surfaces here, not inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGImpEstColumn), Me.dt760_027.N14DaRGImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N14DaRGImpEstColumn), Value, Me.dt760_027.N14DaRGImpEstColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRGImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGImpEstColumn), Me.dt760_027.N14DaRGImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N14DaRLImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLImpEstColumn), Me.dt760_027.N14DaRLImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only N14DaRLImpEstColumn is updated. To keep N14DaRL and N14DaRLImpEst equal, a
                ' caller must assign the same Long to each property.
                Me.SetField(Me(Me.dt760_027.N14DaRLImpEstColumn), Value, Me.dt760_027.N14DaRLImpEstColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property N14DaRLImpEst(ByVal bolNegative As Boolean) As Long
            Get
                ' The last flagged overload passes bolNegative through unchanged. Its result for a
                ' given cell differs from N14DaRLImpEst only by what GetFieldlong does with True.
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLImpEstColumn), Me.dt760_027.N14DaRLImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
