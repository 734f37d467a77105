' Adds typed Int64 accessors to the row class of the ds760_027 data set, one pair for each column
' of its table. Each read takes the cell through the row's indexer, using the column object held
' by dt760_027, and hands it with the column's name and a flag to GetFieldlong from the base row
' class. Each write hands the current cell, the new value and the name to SetField(Of Int64). The
' parameterless property is read-write and fixes the flag to False, while its read-only overload
' lets the caller choose the flag. No accessor touches any other column, and the class declares no
' fields, so it keeps no state beyond the row's cells.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_027
    Inherits DataSetBase
    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Because the parameterless getter passes False, N7DaRG and N7DaRG(False) return the same
        ''' value. The same holds for every pair below, so either form can be used for plain reads.
        ''' </summary>
        Public Property N7DaRG() As System.Int64
            Get
                ' The current cell value, the column name and the flag all go to the shared read
                ' logic. The value and the name come from the same column object, so they cannot
                ' point at different columns. GetFieldlong decides whether an empty (DBNull) cell
                ' gives zero or throws. Under Option Strict Off, any narrowing from bridator result to
                ' Int64 happens implicitly at run time and is not rejected when compiling.
                Return Me.GetFieldlong(Me(Me.dt760_027.N7DaRGColumn), Me.dt760_027.N7DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The cell's current value is read and passed first, so SetField receives the old
                ' value, the new value and the column name together. Under Option Strict Off a
                ' caller may assign a Double here. Visual Basic converts it to Int64 by rounding
                ' half to even, so 2.5 is stored as 2 and 3.5 as 4. A value outside the Int64
                ' range raises OverflowException before SetField runs.
                Me.SetField(Of Int64)(Me(Me.dt760_027.N7DaRGColumn), value, Me.dt760_027.N7DaRGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter list lets this property share its name with the read-write one.
        ''' It has no setter, so assignments must go through N7DaRG without an argument.
        ''' </summary>
        Public ReadOnly Property N7DaRG(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The flag is passed on unchanged. Bridator effect is decided by the shared read logic.
                Return Me.GetFieldlong(Me(Me.dt760_027.N7DaRGColumn), Me.dt760_027.N7DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N7_S184c2 follows the same pattern against its own column, and reading it never consults
        ''' N7DaRG or N7.
        ''' </summary>
        Public Property N7_S184c2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7_S184c2Column), Me.dt760_027.N7_S184c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The column object appears twice in each accessor, once for the cell and once for
                ' the name. When copying this block for a new field, both must name the same
                ' column, because nothing at compile time ties them together.
                Me.SetField(Of Int64)(Me(Me.dt760_027.N7_S184c2Column), value, Me.dt760_027.N7_S184c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_S184c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7_S184c2Column), Me.dt760_027.N7_S184c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N7 has bridator own column, separate from N7DaRG and N7_S184c2. Writing either of those
        ''' leaves N7 as it was.
        ''' </summary>
        Public Property N7() As System.Int64
            Get
                ' The column name is read from the column object on every call, so renaming
                ' N7Column in the table changes what GetFieldlong receives without any edit here.
                Return Me.GetFieldlong(Me(Me.dt760_027.N7Column), Me.dt760_027.N7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N7Column), value, Me.dt760_027.N7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N7(True) reads the same cell as N7, so only GetFieldlong's handling of the flag can make
        ''' the two results differ.
        ''' </summary>
        Public ReadOnly Property N7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7Column), Me.dt760_027.N7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N8 group mirrors the N7 group. N8DaRH, N8_S184c3 and N8 each map to a column of
        ''' their own and share nothing beyond the base-class calls.
        ''' </summary>
        Public Property N8DaRH() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8DaRHColumn), Me.dt760_027.N8DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N8DaRHColumn), value, Me.dt760_027.N8DaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8DaRH(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8DaRHColumn), Me.dt760_027.N8DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_S184c3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8_S184c3Column), Me.dt760_027.N8_S184c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N8_S184c3Column), value, Me.dt760_027.N8_S184c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_S184c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8_S184c3Column), Me.dt760_027.N8_S184c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N8 is stored apart from N8DaRH and N8_S184c3. Each setter writes only bridator own column.
        ''' </summary>
        Public Property N8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8Column), Me.dt760_027.N8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N8Column), value, Me.dt760_027.N8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8Column), Me.dt760_027.N8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N9 and N10 stand alone, with no companion columns in this row class. Their accessors
        ''' differ from the others only in the column property used.
        ''' </summary>
        Public Property N9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N9Column), Me.dt760_027.N9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N9Column), value, Me.dt760_027.N9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N9Column), Me.dt760_027.N9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N10 shares nothing with N9 beyond the pattern, and each writes through SetField with its
        ''' own column name.
        ''' </summary>
        Public Property N10() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N10Column), Me.dt760_027.N10Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N10Column), value, Me.dt760_027.N10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N10Column), Me.dt760_027.N10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N11 group repeats the three-column layout of N7 and N8, with N11_DaRTA and N11_DaRTC
        ''' beside N11.
        ''' </summary>
        Public Property N11_DaRTA() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_DaRTAColumn), Me.dt760_027.N11_DaRTAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N11_DaRTAColumn), value, Me.dt760_027.N11_DaRTAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11_DaRTA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_DaRTAColumn), Me.dt760_027.N11_DaRTAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N11_DaRTC differs from N11_DaRTA only in the column it uses, and the two are never
        ''' compared or combined here.
        ''' </summary>
        Public Property N11_DaRTC() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_DaRTCColumn), Me.dt760_027.N11_DaRTCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N11_DaRTCColumn), value, Me.dt760_027.N11_DaRTCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11_DaRTC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_DaRTCColumn), Me.dt760_027.N11_DaRTCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11Column), Me.dt760_027.N11Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N11Column), value, Me.dt760_027.N11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11Column), Me.dt760_027.N11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N12 returns Int64 like every accessor here, so values are whole numbers. A fractional
        ''' value can only arrive through the implicit conversion described at N7DaRG's setter, and
        ''' it is rounded before storage.
        ''' </summary>
        Public Property N12() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N12Column), Me.dt760_027.N12Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.N12Column), value, Me.dt760_027.N12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N12(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N12Column), Me.dt760_027.N12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each setter writes only bridator own column. Nothing in these accessors recomputes N7, N8,
        ''' N11 or TotRedditi when another amount changes. A caller that edits one value must update
        ''' any dependent total itself, or the stored figures will disagree. For example, raising N9
        ''' by 100 leaves TotRedditi unchanged until it is set again.
        ''' </summary>
        Public Property TotRedditi() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TotRedditiColumn), Me.dt760_027.TotRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.TotRedditiColumn), value, Me.dt760_027.TotRedditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedditi(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TotRedditiColumn), Me.dt760_027.TotRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Six ReddMin_ columns follow, each with the same read-write and read-only pair. None is
        ''' derived from the others or from TotRedditi inside this class.
        ''' </summary>
        Public Property ReddMin_DaRH() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRHColumn), Me.dt760_027.ReddMin_DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRHColumn), value, Me.dt760_027.ReddMin_DaRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRH(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRHColumn), Me.dt760_027.ReddMin_DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddMin_DaRS() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRSColumn), Me.dt760_027.ReddMin_DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRSColumn), value, Me.dt760_027.ReddMin_DaRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRSColumn), Me.dt760_027.ReddMin_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRS_G is a distinct column with its own column object on dt760_027, not an
        ''' overload of ReddMin_DaRS.
        ''' </summary>
        Public Property ReddMin_DaRS_G() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_GColumn), Me.dt760_027.ReddMin_DaRS_GColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRS_GColumn), value, Me.dt760_027.ReddMin_DaRS_GColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS_G(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_GColumn), Me.dt760_027.ReddMin_DaRS_GColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRS164 is a separate column from ReddMin_DaRS and ReddMin_DaRS_G despite the
        ''' shared prefix, so setting one leaves the other two unchanged.
        ''' </summary>
        Public Property ReddMin_DaRS164() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164Column), Me.dt760_027.ReddMin_DaRS164Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRS164Column), value, Me.dt760_027.ReddMin_DaRS164Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS164(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164Column), Me.dt760_027.ReddMin_DaRS164Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddMin_DaRF() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRFColumn), Me.dt760_027.ReddMin_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRFColumn), value, Me.dt760_027.ReddMin_DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRF(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRFColumn), Me.dt760_027.ReddMin_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last accessor pair in the row class. A new column needs both a matching
        ''' property on dt760_027 and a pair like this one, or its cell stays reachable only through
        ''' the row's indexer.
        ''' </summary>
        Public Property ReddMin_DaRG() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRGColumn), Me.dt760_027.ReddMin_DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_027.ReddMin_DaRGColumn), value, Me.dt760_027.ReddMin_DaRGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every read-only overload here, this one reads the same cell as ReddMin_DaRG and
        ''' adds nothing after GetFieldlong returns.
        ''' </summary>
        Public ReadOnly Property ReddMin_DaRG(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRGColumn), Me.dt760_027.ReddMin_DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
