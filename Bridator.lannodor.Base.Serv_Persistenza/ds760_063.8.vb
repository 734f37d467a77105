' Gives each column of the dt760_063 table a typed property on the row class _760_063Row, which
' inherits Serv_DefBase.DataRowBase and delegates every read and write to helpers of that base
' class. Each getter passes the raw cell from Me.Item and the column's ColumnName to a helper, and
' each setter passes SetField the current cell, the new value and the same name. Long amounts come
' in pairs: a read-write property whose getter passes False as the third argument of GetFieldlong,
' and a read-only overload that forwards the caller's bolNegative flag instead. Text fields use
' GetFieldString and the two flag fields use GetFieldShort, and neither of those helpers takes
' that flag.
Imports System.ComponentModel

Partial Public Class ds760_063
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_063Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Text field read through GetFieldString, which takes no sign flag, so this property has
        ''' no bolNegative overload.
        ''' </summary>
        Public Property S172CasiPart() As String
            Get
                ' Me.Item is indexed by the column object rather than by a name or position, and
                ' that column's ColumnName string goes alongside it, so the cell and the name
                ' given to the helper stay tied to one column.
                Return Me.GetFieldString(Me.Item(Me.dt760_063.S172CasiPartColumn), Me.dt760_063.S172CasiPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value is passed ahead of the new Value, so SetField receives
                ' both, and the assignment runs through the base class instead of being written to
                ' the cell here.
                Me.SetField(Me.Item(Me.dt760_063.S172CasiPartColumn), Value, Me.dt760_063.S172CasiPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain read is the same call as S172TerzoPerPrec(False): both reach GetFieldlong with
        ''' False as the third argument. For one cell, row.S172TerzoPerPrec and
        ''' row.S172TerzoPerPrec(False) therefore return the same Long.
        ''' </summary>
        Public Property S172TerzoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172TerzoPerPrecColumn), Me.dt760_063.S172TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S172TerzoPerPrecColumn), Value, Me.dt760_063.S172TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload lets callers choose the bolNegative argument. It is read-only, so the
        ''' shown code writes this column only through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property S172TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter differs from the parameterless one only in its third argument. With
                ' bolNegative = True, the result is whatever GetFieldlong returns when called with
                ' True for this cell.
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172TerzoPerPrecColumn), Me.dt760_063.S172TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same read-write plus read-only-overload pattern as S172TerzoPerPrec, bound
        ''' to S172SecPerPrecColumn.
        ''' </summary>
        Public Property S172SecPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172SecPerPrecColumn), Me.dt760_063.S172SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S172SecPerPrecColumn), Value, Me.dt760_063.S172SecPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172SecPerPrecColumn), Me.dt760_063.S172SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern again, bound to S172PrimoPerPrecColumn, so any change to the
        ''' sign handling of one S172 amount should be mirrored in all three.
        ''' </summary>
        Public Property S172PrimoPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172PrimoPerPrecColumn), Me.dt760_063.S172PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S172PrimoPerPrecColumn), Value, Me.dt760_063.S172PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S172PrimoPerPrecColumn), Me.dt760_063.S172PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, setter and overload of each amount must name the same column object and bridator
        ''' ColumnName. A mismatch would read one field and write another without any error.
        ''' </summary>
        Public Property S174DiCui_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174DiCui_c1Column), Me.dt760_063.S174DiCui_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174DiCui_c1Column), Value, Me.dt760_063.S174DiCui_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload's getter differs from the one above only in forwarding bolNegative in place
        ''' of the fixed False.
        ''' </summary>
        Public ReadOnly Property S174DiCui_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174DiCui_c1Column), Me.dt760_063.S174DiCui_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S174_c1 through S174_c6 each keep the read-write property and bolNegative overload pair,
        ''' each bound to its own numbered column.
        ''' </summary>
        Public Property S174_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c1Column), Me.dt760_063.S174_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c1Column), Value, Me.dt760_063.S174_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c1Column), Me.dt760_063.S174_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c2Column), Me.dt760_063.S174_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c2Column), Value, Me.dt760_063.S174_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c2Column), Me.dt760_063.S174_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c3Column), Me.dt760_063.S174_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c3Column), Value, Me.dt760_063.S174_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c3Column), Me.dt760_063.S174_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column member is spelled S174Dicui_c3 with a lowercase c, unlike S174DiCui_c1. The
        ''' property follows its own column's spelling, so changing either name breaks every caller
        ''' that uses the current one.
        ''' </summary>
        Public Property S174Dicui_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174Dicui_c3Column), Me.dt760_063.S174Dicui_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174Dicui_c3Column), Value, Me.dt760_063.S174Dicui_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174Dicui_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174Dicui_c3Column), Me.dt760_063.S174Dicui_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c4Column), Me.dt760_063.S174_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c4Column), Value, Me.dt760_063.S174_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c4Column), Me.dt760_063.S174_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c5Column), Me.dt760_063.S174_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c5Column), Value, Me.dt760_063.S174_c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c5Column), Me.dt760_063.S174_c5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' When a new amount column is added, copy the whole read-write property and overload pair
        ''' and change all six column references together.
        ''' </summary>
        Public Property S174_c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c6Column), Me.dt760_063.S174_c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S174_c6Column), Value, Me.dt760_063.S174_c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S174_c6Column), Me.dt760_063.S174_c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S175 amounts use the same pair of accessors. Their parameterless getters also pass
        ''' False, so a plain read gives the same result as S175_c1(False), S175_c2(False) and
        ''' S175_c3(False).
        ''' </summary>
        Public Property S175_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c1Column), Me.dt760_063.S175_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S175_c1Column), Value, Me.dt760_063.S175_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c1Column), Me.dt760_063.S175_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S175_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c2Column), Me.dt760_063.S175_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S175_c2Column), Value, Me.dt760_063.S175_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c2Column), Me.dt760_063.S175_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S175_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c3Column), Me.dt760_063.S175_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S175_c3Column), Value, Me.dt760_063.S175_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S175_c3Column), Me.dt760_063.S175_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag field stored as Short and read through GetFieldShort, which takes no sign flag, so
        ''' unlike the amounts it has no bolNegative overload.
        ''' </summary>
        Public Property S101TotAttivo_Flag() As Short
            Get
                ' The cell and ColumnName come from S101TotAttivo_FlagColumn, just as in the
                ' setter below. If this name and column differ from the setter's, the property
                ' reads one field and writes another.
                Return Me.GetFieldShort(Me.Item(Me.dt760_063.S101TotAttivo_FlagColumn), Me.dt760_063.S101TotAttivo_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is typed Short, so a number outside -32768 to 32767 cannot reach SetField
                ' through this property.
                Me.SetField(Me.Item(Me.dt760_063.S101TotAttivo_FlagColumn), Value, Me.dt760_063.S101TotAttivo_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property S110TotPassivo_Flag() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_063.S110TotPassivo_FlagColumn), Me.dt760_063.S110TotPassivo_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Mirrors the S101 flag setter, bound to S110TotPassivo_FlagColumn.
                Me.SetField(Me.Item(Me.dt760_063.S110TotPassivo_FlagColumn), Value, Me.dt760_063.S110TotPassivo_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text field with the same shape as S172CasiPart: GetFieldString on read and SetField on
        ''' write, with no sign overload.
        ''' </summary>
        Public Property S269() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_063.S269Column), Me.dt760_063.S269Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_063.S269Column), Value, Me.dt760_063.S269Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S290 amounts return to the Long pattern, with GetFieldlong receiving False from the
        ''' parameterless getter.
        ''' </summary>
        Public Property S290PerPrec4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S290PerPrec4Column), Me.dt760_063.S290PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S290PerPrec4Column), Value, Me.dt760_063.S290PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for S290PerPrec4Column, and its column and ColumnName match the
        ''' read-write property above.
        ''' </summary>
        Public ReadOnly Property S290PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S290PerPrec4Column), Me.dt760_063.S290PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S290PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S290PerPrec3Column), Me.dt760_063.S290PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S290PerPrec3Column), Value, Me.dt760_063.S290PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload for S290PerPrec3, identical in form to the S290PerPrec4 one but bound to
        ''' S290PerPrec3Column.
        ''' </summary>
        Public ReadOnly Property S290PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S290PerPrec3Column), Me.dt760_063.S290PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter passes False to GetFieldlong, and the setter hands SetField the
        ''' current S290PerPrec2 cell together with the new Long.
        ''' </summary>
        Public Property S290PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_063.S290PerPrec2Column), Me.dt760_063.S290PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_063.S290PerPrec2Column), Value, Me.dt760_063.S290PerPrec2Column.ColumnName)
            End Set
        End Property

    End Class

End Class
