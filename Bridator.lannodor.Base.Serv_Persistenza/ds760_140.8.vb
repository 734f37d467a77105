' Exposes the columns of the 760_140 row as typed Long properties on top of the DataRowBase
' helpers. Each getter looks up its column object through Me.dt760_140, reads the raw cell with
' the row's default indexer, and passes that cell and the column name to GetFieldlong. Each setter
' passes the current cell, the new value and the column name to SetField. Parameterless getters
' always pass False as the flag, while the read-only overloads forward whatever flag the caller
' gives. Option Strict Off lets implicit narrowing and late-bound calls compile, so type
' mismatches with the helpers show up only at run time.
Option Strict Off
Option Explicit On



Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' PN5_S_daRS has only this read-only, flag-taking form in this class, so it cannot be
        ''' written through a property here. bolNegative is passed unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PN5_S_daRS(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is resolved from dt760_140 on every read. Both its cell value
                ' and its ColumnName go to GetFieldlong, which produces the Long result.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_S_daRSColumn), Me.dt760_140.PN5_S_daRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter resolve the same PN5_S_daRFColumn, so any read or write through
        ''' this property touches only that one column.
        ''' </summary>
        Public Property PN5_S_daRF() As Long
            Get
                ' Because the flag is hard-coded to False, PN5_S_daRF() and PN5_S_daRF(False) make
                ' identical GetFieldlong calls and return the same value for the same row state.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_S_daRFColumn), Me.dt760_140.PN5_S_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the existing cell next to the new Value and the column name.
                ' This setter does no sign or range check of its own before the call.
                Me.SetField(Me(Me.dt760_140.PN5_S_daRFColumn), Value, Me.dt760_140.PN5_S_daRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter. A call with
        ''' an argument binds to this read-only form, so an assignment such as PN5_S_daRF(True) = x
        ''' does not compile.
        ''' </summary>
        Public ReadOnly Property PN5_S_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN5_S_daRFColumn), Me.dt760_140.PN5_S_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN6_S_daRF uses its own column, separate from PN5_S_daRF. Each pair names its column in
        ''' the getter, the setter and the overload, and all three must match or one property would
        ''' read one column and write another.
        ''' </summary>
        Public Property PN6_S_daRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_daRFColumn), Me.dt760_140.PN6_S_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField as given, and any conversion to the cell's type
                ' happens there.
                Me.SetField(Me(Me.dt760_140.PN6_S_daRFColumn), Value, Me.dt760_140.PN6_S_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_daRFColumn), Me.dt760_140.PN6_S_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Quo-prefixed columns follow the same pattern as the da-prefixed ones. Nothing in this
        ''' class ties PN6_S_QuoRF to PN6_S_daRF, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property PN6_S_QuoRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_QuoRFColumn), Me.dt760_140.PN6_S_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN6_S_QuoRFColumn), Value, Me.dt760_140.PN6_S_QuoRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_QuoRFColumn), Me.dt760_140.PN6_S_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN6_S_daRF68c8 maps to PN6_S_daRF68c8Column, not PN6_S_daRFColumn, even though its name
        ''' extends that one. Keep the suffix on every column reference when editing.
        ''' </summary>
        Public Property PN6_S_daRF68c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_daRF68c8Column), Me.dt760_140.PN6_S_daRF68c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN6_S_daRF68c8Column), Value, Me.dt760_140.PN6_S_daRF68c8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This flag-taking read of the 68c8 column forwards bolNegative exactly as the other
        ''' overloads do.
        ''' </summary>
        Public ReadOnly Property PN6_S_daRF68c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_daRF68c8Column), Me.dt760_140.PN6_S_daRF68c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Quo counterpart of the 68c8 column has the same getter/setter/overload layout, bound
        ''' to PN6_S_QuoRF68c8Column.
        ''' </summary>
        Public Property PN6_S_QuoRF68c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_QuoRF68c8Column), Me.dt760_140.PN6_S_QuoRF68c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN6_S_QuoRF68c8Column), Value, Me.dt760_140.PN6_S_QuoRF68c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRF68c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN6_S_QuoRF68c8Column), Me.dt760_140.PN6_S_QuoRF68c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PN7 pair repeats the daRF/QuoRF split seen for PN6, each bound to its own column
        ''' object.
        ''' </summary>
        Public Property PN7_S_daRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_S_daRFColumn), Me.dt760_140.PN7_S_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN7_S_daRFColumn), Value, Me.dt760_140.PN7_S_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN7_S_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_S_daRFColumn), Me.dt760_140.PN7_S_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A write here goes only to PN7_S_QuoRFColumn. No other property in this class is
        ''' recomputed from it.
        ''' </summary>
        Public Property PN7_S_QuoRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_S_QuoRFColumn), Me.dt760_140.PN7_S_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN7_S_QuoRFColumn), Value, Me.dt760_140.PN7_S_QuoRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN7_S_QuoRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN7_S_QuoRFColumn), Me.dt760_140.PN7_S_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN8_S_daRF68 is declared before PN8_S_daRF. Declaration order has no effect on binding,
        ''' because each property names its column explicitly.
        ''' </summary>
        Public Property PN8_S_daRF68() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRF68Column), Me.dt760_140.PN8_S_daRF68Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN8_S_daRF68Column), Value, Me.dt760_140.PN8_S_daRF68Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_S_daRF68(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRF68Column), Me.dt760_140.PN8_S_daRF68Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain PN8_S_daRF uses PN8_S_daRFColumn, distinct from the 68-suffixed column above.
        ''' </summary>
        Public Property PN8_S_daRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRFColumn), Me.dt760_140.PN8_S_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN8_S_daRFColumn), Value, Me.dt760_140.PN8_S_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_S_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRFColumn), Me.dt760_140.PN8_S_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN8_S_daRS108 is an RS-named column like PN5_S_daRS, but unlike that one it also has a
        ''' setter in this class.
        ''' </summary>
        Public Property PN8_S_daRS108() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRS108Column), Me.dt760_140.PN8_S_daRS108Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN8_S_daRS108Column), Value, Me.dt760_140.PN8_S_daRS108Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN8_S_daRS108(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN8_S_daRS108Column), Me.dt760_140.PN8_S_daRS108Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PN9 group holds the most columns in this class: da and Quo variants of RK17, RK, RF
        ''' and ImpVers, each exposed as its own pair.
        ''' </summary>
        Public Property PN9_S_daRK17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRK17Column), Me.dt760_140.PN9_S_daRK17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_daRK17Column), Value, Me.dt760_140.PN9_S_daRK17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_daRK17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRK17Column), Me.dt760_140.PN9_S_daRK17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN9_S_daRK and PN9_S_daRK17 are separate columns, so writing one does not affect the
        ''' other.
        ''' </summary>
        Public Property PN9_S_daRK() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRKColumn), Me.dt760_140.PN9_S_daRKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_daRKColumn), Value, Me.dt760_140.PN9_S_daRKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_daRK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRKColumn), Me.dt760_140.PN9_S_daRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpVers is stored as Long like every other column here. Its setter applies no checks
        ''' before calling SetField.
        ''' </summary>
        Public Property PN9_S_ImpVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_ImpVersColumn), Me.dt760_140.PN9_S_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_ImpVersColumn), Value, Me.dt760_140.PN9_S_ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_ImpVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_ImpVersColumn), Me.dt760_140.PN9_S_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN9_S_daRF follows the same two-member pattern. The overload below is the only way to
        ''' read it with a flag other than False.
        ''' </summary>
        Public Property PN9_S_daRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRFColumn), Me.dt760_140.PN9_S_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_daRFColumn), Value, Me.dt760_140.PN9_S_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_daRFColumn), Me.dt760_140.PN9_S_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN9_S_QuoRK17 pairs by name with PN9_S_daRK17, but the two properties share no code or
        ''' state beyond the row itself.
        ''' </summary>
        Public Property PN9_S_QuoRK17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRK17Column), Me.dt760_140.PN9_S_QuoRK17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_QuoRK17Column), Value, Me.dt760_140.PN9_S_QuoRK17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_QuoRK17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRK17Column), Me.dt760_140.PN9_S_QuoRK17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the Quo form of the RK column, bound to PN9_S_QuoRKColumn in all three places.
        ''' </summary>
        Public Property PN9_S_QuoRK() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRKColumn), Me.dt760_140.PN9_S_QuoRKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_QuoRKColumn), Value, Me.dt760_140.PN9_S_QuoRKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_QuoRK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRKColumn), Me.dt760_140.PN9_S_QuoRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PN9_S_QuoRF is independent of PN5_S_daRF through PN8_S_daRF, despite the similar names.
        ''' </summary>
        Public Property PN9_S_QuoRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRFColumn), Me.dt760_140.PN9_S_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_QuoRFColumn), Value, Me.dt760_140.PN9_S_QuoRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_QuoRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoRFColumn), Me.dt760_140.PN9_S_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last column pair. Its getter, setter and overload must all keep referring to
        ''' PN9_S_QuoImpVersColumn.
        ''' </summary>
        Public Property PN9_S_QuoImpVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoImpVersColumn), Me.dt760_140.PN9_S_QuoImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN9_S_QuoImpVersColumn), Value, Me.dt760_140.PN9_S_QuoImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN9_S_QuoImpVers(ByVal bolNegative As Boolean) As Long
            Get
                ' This read passes the caller's bolNegative straight to GetFieldlong, like every
                ' flag-taking overload in this class.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN9_S_QuoImpVersColumn), Me.dt760_140.PN9_S_QuoImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
