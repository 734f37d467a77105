' Exposes twenty Long columns of the typed table dt760_199 as strongly typed properties of the row
' class _760_199Row, which is nested in the partial data set ds760_199. Each column has a
' read-write property. Its getter calls GetFieldlong with the flag False, and its setter calls
' SetField. Every column except S16_c1 also has a read-only overload that takes bolNegative and
' passes the caller's flag to GetFieldlong instead. Each accessor reads the cell through the
' DataRow default indexer using the column object and also passes that column's name. Option
' Strict Off lets late-bound calls and implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' S11_c4 and every other parameterless property below read their cell with the flag fixed
        ''' at False. A caller who needs the flag set differently must use the overload that takes
        ''' bolNegative.
        ''' </summary>
        Public Property S11_c4() As Long
            Get
                ' Me(column) is the DataRow default indexer keyed by the column object. It returns
                ' DBNull.Value for an empty cell and throws for a row that has already been
                ' deleted. Converting the raw Object to a Long, and any handling of nulls, is
                ' therefore left to GetFieldlong, which also receives the column name.
                Return Me.GetFieldlong(Me(Me.dt760_199.S11_c4Column), Me.dt760_199.S11_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell is read before the write and passed to SetField together with
                ' the new Long and the column name, so SetField gets the old and new values side
                ' by side. On a deleted row that read throws before anything is written.
                Me.SetField(Me(Me.dt760_199.S11_c4Column), Value, Me.dt760_199.S11_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only in its parameter list, which VB permits for properties, so a
        ''' bare S11_c4 still resolves to the read-write version. Because this overload is
        ''' read-only, writes always go through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property S11_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the plain getter is that bolNegative becomes the third
                ' argument. As a result, S11_c4(False) returns exactly what S11_c4 returns.
                Return Me.GetFieldlong(Me(Me.dt760_199.S11_c4Column), Me.dt760_199.S11_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S12_c1 to S12_c4 repeat the same getter, setter and overload pattern against their own
        ''' columns. Each accessor names its column twice, once as the indexer key and once through
        ''' ColumnName. Both references must point at the same column whenever a copy of this block
        ''' is edited.
        ''' </summary>
        Public Property S12_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c1Column), Me.dt760_199.S12_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S12_c1Column), Value, Me.dt760_199.S12_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers choose between this overload and the parameterless S12_c1 by supplying an
        ''' argument. Omitting the argument behaves the same as passing False.
        ''' </summary>
        Public ReadOnly Property S12_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c1Column), Me.dt760_199.S12_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S12_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c2Column), Me.dt760_199.S12_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S12_c2Column), Value, Me.dt760_199.S12_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S12_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c2Column), Me.dt760_199.S12_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S12_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c3Column), Me.dt760_199.S12_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other setters, the value written is typed Long. Any narrowing or
                ' reformatting for the underlying column happens inside SetField, not here.
                Me.SetField(Me(Me.dt760_199.S12_c3Column), Value, Me.dt760_199.S12_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S12_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c3Column), Me.dt760_199.S12_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S12_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c4Column), Me.dt760_199.S12_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S12_c4Column), Value, Me.dt760_199.S12_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S12_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S12_c4Column), Me.dt760_199.S12_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S13_c1 through S13_c6 form the longest run, at six columns. Like the others, they look
        ''' up their column through dt760_199 on every access instead of holding the column
        ''' themselves.
        ''' </summary>
        Public Property S13_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c1Column), Me.dt760_199.S13_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S13_c1Column), Value, Me.dt760_199.S13_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c1Column), Me.dt760_199.S13_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c2Column), Me.dt760_199.S13_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S13_c2Column), Value, Me.dt760_199.S13_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c2Column), Me.dt760_199.S13_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c3Column), Me.dt760_199.S13_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A write here goes through SetField exactly as every other setter does. Whatever
                ' SetField does on a write therefore applies uniformly to all twenty columns of
                ' this row.
                Me.SetField(Me(Me.dt760_199.S13_c3Column), Value, Me.dt760_199.S13_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c3Column), Me.dt760_199.S13_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c4Column), Me.dt760_199.S13_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S13_c4Column), Value, Me.dt760_199.S13_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c4Column), Me.dt760_199.S13_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c5Column), Me.dt760_199.S13_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S13_c5Column), Value, Me.dt760_199.S13_c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c5(ByVal bolNegative As Boolean) As Long
            Get
                ' Here too the flag passes through unchanged. The property does no check or
                ' arithmetic of its own on the Long that GetFieldlong returns.
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c5Column), Me.dt760_199.S13_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S13_c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c6Column), Me.dt760_199.S13_c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S13_c6Column), Value, Me.dt760_199.S13_c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S13_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S13_c6Column), Me.dt760_199.S13_c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S14_c1 to S14_c4 follow the pattern unchanged. Adding a column means adding both a
        ''' read-write property and, if the flag is wanted, a read-only overload, each pointing at
        ''' the matching dt760_199 column.
        ''' </summary>
        Public Property S14_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c1Column), Me.dt760_199.S14_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S14_c1Column), Value, Me.dt760_199.S14_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S14_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c1Column), Me.dt760_199.S14_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S14_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c2Column), Me.dt760_199.S14_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S14_c2Column), Value, Me.dt760_199.S14_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S14_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c2Column), Me.dt760_199.S14_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S14_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c3Column), Me.dt760_199.S14_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S14_c3Column), Value, Me.dt760_199.S14_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S14_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c3Column), Me.dt760_199.S14_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S14_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c4Column), Me.dt760_199.S14_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S14_c4Column), Value, Me.dt760_199.S14_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S14_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S14_c4Column), Me.dt760_199.S14_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S15_c1 to S15_c4 are built the same way. Their getters return whatever Long GetFieldlong
        ''' produces for the cell, with no adjustment here.
        ''' </summary>
        Public Property S15_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c1Column), Me.dt760_199.S15_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S15_c1Column), Value, Me.dt760_199.S15_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S15_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c1Column), Me.dt760_199.S15_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S15_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c2Column), Me.dt760_199.S15_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S15_c2Column), Value, Me.dt760_199.S15_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S15_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c2Column), Me.dt760_199.S15_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S15_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c3Column), Me.dt760_199.S15_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S15_c3Column), Value, Me.dt760_199.S15_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S15_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c3Column), Me.dt760_199.S15_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter and getter of S15_c4 share the same column object. Swapping one of them to
        ''' another column would make a value written through the property differ from the value
        ''' read back.
        ''' </summary>
        Public Property S15_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c4Column), Me.dt760_199.S15_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S15_c4Column), Value, Me.dt760_199.S15_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S15_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S15_c4Column), Me.dt760_199.S15_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S16_c1 is the only column in this class with no bolNegative overload. Callers can
        ''' therefore read it only with the flag False, unless such an overload is added alongside
        ''' it.
        ''' </summary>
        Public Property S16_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S16_c1Column), Me.dt760_199.S16_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in the other setters, the old cell value is read first, so assigning to
                ' S16_c1 on a deleted row throws before SetField runs.
                Me.SetField(Me(Me.dt760_199.S16_c1Column), Value, Me.dt760_199.S16_c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
