' Extends ds760_027 with a row class whose properties each give typed access to one column of the
' table reached through dt760_027. Every getter fetches the cell through the row indexer and hands
' it, with the column name, to a base-class reader: GetFieldlong, GetFieldShort or GetFieldDec.
' Every setter passes the current cell, the new value and the column name to SetField. Most
' columns come as a pair: a read/write property that reads with the flag False, and a read-only
' overload that lets the caller choose that flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Parameterless form of a pair. Reading it gives the same result as
        ''' N13DivSucc_Ires(False), because both call GetFieldlong on the same column and differ
        ''' only in that last argument.
        ''' </summary>
        Public Property N13DivSucc_Ires() As Int64
            Get
                ' The column object is looked up through dt760_027 twice, once for the row indexer
                ' and once for its name. Both lookups must name the same column, or the value and
                ' the label handed to GetFieldlong would disagree.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSucc_IresColumn), Me.dt760_027.N13DivSucc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField gets the cell's present content, the new Int64 and the column name, in
                ' that order. Every setter in this row uses the same argument order.
                Me.SetField(Me(Me.dt760_027.N13DivSucc_IresColumn), Value, Me.dt760_027.N13DivSucc_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload whenever an argument is supplied. Because it is ReadOnly,
        ''' N13DivSucc_Ires(True) = x does not compile, so writes must go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property N13DivSucc_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSucc_IresColumn), Me.dt760_027.N13DivSucc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as the pair above, on its own column. A change made through this property
        ''' touches no other column of the row.
        ''' </summary>
        Public Property N13Legge112Man_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Man_IresColumn), Me.dt760_027.N13Legge112Man_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N13Legge112Man_IresColumn), Value, Me.dt760_027.N13Legge112Man_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here returns what the parameterless getter returns. Whatever the flag
        ''' changes is decided inside GetFieldlong, not in this row.
        ''' </summary>
        Public ReadOnly Property N13Legge112Man_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Man_IresColumn), Me.dt760_027.N13Legge112Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes its own column through the shared helpers and has no dependency on the
        ''' N13Legge112Man_Ires column above.
        ''' </summary>
        Public Property N13Legge112_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112_IresColumn), Me.dt760_027.N13Legge112_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N13Legge112_IresColumn), Value, Me.dt760_027.N13Legge112_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13Legge112_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112_IresColumn), Me.dt760_027.N13Legge112_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property in the row resolves its column afresh on every access; no column reference
        ''' or value is cached between calls.
        ''' </summary>
        Public Property N13Lib_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Lib_IresColumn), Me.dt760_027.N13Lib_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N13Lib_IresColumn), Value, Me.dt760_027.N13Lib_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13Lib_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Lib_IresColumn), Me.dt760_027.N13Lib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Example: after N13_Ires = 5, the reads N13_Ires and N13_Ires(False) run the identical
        ''' GetFieldlong call, so they always agree. N13_Ires(True) differs only in the flag it
        ''' passes.
        ''' </summary>
        Public Property N13_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_IresColumn), Me.dt760_027.N13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N13_IresColumn), Value, Me.dt760_027.N13_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_IresColumn), Me.dt760_027.N13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same Int64 getter, setter and overload pattern as the N13 columns.
        ''' </summary>
        Public Property N14_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14_IresColumn), Me.dt760_027.N14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N14_IresColumn), Value, Me.dt760_027.N14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14_IresColumn), Me.dt760_027.N14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Adding a further column means repeating this three-part shape: getter, setter and
        ''' flagged overload, all pointing at the same dt760_027 column property.
        ''' </summary>
        Public Property N15Comp_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15Comp_IresColumn), Me.dt760_027.N15Comp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N15Comp_IresColumn), Value, Me.dt760_027.N15Comp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N15Comp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15Comp_IresColumn), Me.dt760_027.N15Comp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter name the column the same way; renaming one side without the other
        ''' would read one column and write another.
        ''' </summary>
        Public Property N15TerzoSettore_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15TerzoSettore_IresColumn), Me.dt760_027.N15TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N15TerzoSettore_IresColumn), Value, Me.dt760_027.N15TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N15TerzoSettore_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15TerzoSettore_IresColumn), Me.dt760_027.N15TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Int64 pattern; the flagged overload below exposes the bolNegative choice only for
        ''' reading.
        ''' </summary>
        Public Property N15_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15_IresColumn), Me.dt760_027.N15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N15_IresColumn), Value, Me.dt760_027.N15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N15_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15_IresColumn), Me.dt760_027.N15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain Int64 column with the usual pair. The value goes straight to and from the cell
        ''' with no computation in this row.
        ''' </summary>
        Public Property N16_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N16_IresColumn), Me.dt760_027.N16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N16_IresColumn), Value, Me.dt760_027.N16_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N16_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N16_IresColumn), Me.dt760_027.N16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read and written independently of N17_Ires below; this row does not compute one from the
        ''' other.
        ''' </summary>
        Public Property N17DiCui_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N17DiCui_IresColumn), Me.dt760_027.N17DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N17DiCui_IresColumn), Value, Me.dt760_027.N17DiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17DiCui_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N17DiCui_IresColumn), Me.dt760_027.N17DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Int64 pair pattern as the N17DiCui_Ires property above.
        ''' </summary>
        Public Property N17_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N17_IresColumn), Me.dt760_027.N17_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N17_IresColumn), Value, Me.dt760_027.N17_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N17_IresColumn), Me.dt760_027.N17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Flag column read as Int16 through GetFieldShort, which takes no sign argument, so unlike
        ''' the amount columns it has no bolNegative overload.
        ''' </summary>
        Public Property N18DiCui_IresFlag() As Int16
            Get
                ' Under Option Strict Off, if GetFieldShort's declared return type is wider than
                ' Int16, the conversion happens at run time, and an out-of-range value would fail
                ' there rather than at compile time.
                Return Me.GetFieldShort(Me(Me.dt760_027.N18DiCui_IresFlagColumn), Me.dt760_027.N18DiCui_IresFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The setter follows the same SetField argument order as the Int64 setters,
                ' passing an Int16 value.
                Me.SetField(Me(Me.dt760_027.N18DiCui_IresFlagColumn), Value, Me.dt760_027.N18DiCui_IresFlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This amount sits next to the flag above but is read and written on bridator own. Nothing in
        ''' this row keeps the two columns consistent with each other.
        ''' </summary>
        Public Property N18DiCui_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N18DiCui_IresColumn), Me.dt760_027.N18DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N18DiCui_IresColumn), Value, Me.dt760_027.N18DiCui_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the amount column, following the same rule as the other overloads; the
        ''' flag column above plays no part in it.
        ''' </summary>
        Public ReadOnly Property N18DiCui_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N18DiCui_IresColumn), Me.dt760_027.N18DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The only Decimal column in the row. It is read through GetFieldDec rather than
        ''' GetFieldlong, so fractional digits are kept instead of being forced into an Int64.
        ''' </summary>
        Public Property N18Ali_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N18Ali_IresColumn), Me.dt760_027.N18Ali_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_027.N18Ali_IresColumn), Value, Me.dt760_027.N18Ali_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the flagged overloads. GetFieldDec receives bolNegative exactly
        ''' as GetFieldlong does for the integer columns.
        ''' </summary>
        Public ReadOnly Property N18Ali_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N18Ali_IresColumn), Me.dt760_027.N18Ali_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for its own column, separate from the N18Ali_Ires Decimal value and the N18
        ''' flag.
        ''' </summary>
        Public Property N18_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N18_IresColumn), Me.dt760_027.N18_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N18_IresColumn), Value, Me.dt760_027.N18_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N18_IresColumn), Me.dt760_027.N18_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Int64 pattern; reading with False through either form gives the same value.
        ''' </summary>
        Public Property N19_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N19_IresColumn), Me.dt760_027.N19_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N19_IresColumn), Value, Me.dt760_027.N19_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N19_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N19_IresColumn), Me.dt760_027.N19_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Comp column gets the same pair treatment as N15Comp_Ires, each bound to its own
        ''' table column.
        ''' </summary>
        Public Property N20Comp_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N20Comp_IresColumn), Me.dt760_027.N20Comp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N20Comp_IresColumn), Value, Me.dt760_027.N20Comp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20Comp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N20Comp_IresColumn), Me.dt760_027.N20Comp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The final column of the row, with the same shape as the others: a read/write Int64 plus
        ''' a read-only flagged overload.
        ''' </summary>
        Public Property N20c2_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N20c2_IresColumn), Me.dt760_027.N20c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_027.N20c2_IresColumn), Value, Me.dt760_027.N20c2_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every overload here, this one has no setter, so callers that pass a flag can only
        ''' read.
        ''' </summary>
        Public ReadOnly Property N20c2_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N20c2_IresColumn), Me.dt760_027.N20c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
