' Gives each row of table 760_109 in the ds760_109 data set typed access to its columns. Each
' numeric column has an Int64 read/write property and a read-only overload that takes bolNegative.
' Both reach the same cell through the row's default indexer, keyed by the table's column object,
' and pass it with the column name to the base row's GetFieldlong and SetField helpers. Every
' parameterless getter passes False for bolNegative, so only the overload lets a caller choose
' that flag. Calc_T24 is an Int16 column whose setter accepts only 0 and 1, and T32Bar is the only
' text column.
Option Strict Off
Option Explicit On

Partial Public Class ds760_109
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region "Row Class"
    Partial Public Class _760_109Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write access to the T22DiCuiPart column. The getter fixes bolNegative to False, and
        ''' the setter passes the new value straight to SetField.
        ''' </summary>
        Public Property T22DiCuiPart() As Int64
            Get
                ' The cell is fetched with Me(column) and handed to GetFieldlong together with the
                ' column's name, so the conversion to Int64 happens in the base helper rather than
                ' here.
                Return Me.GetFieldlong(Me(Me.dt760_109.T22DiCuiPartColumn), Me.dt760_109.T22DiCuiPartColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the current cell, the new value and the column name. Any
                ' conversion or change tracking is left to the base row.
                Me.SetField(Me(Me.dt760_109.T22DiCuiPartColumn), value, Me.dt760_109.T22DiCuiPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T22DiCuiPart that reads the same cell but forwards the caller's bolNegative
        ''' to GetFieldlong. Calling T22DiCuiPart(False) returns the same result as the
        ''' parameterless form. The overload is read-only, so assignments must use the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property T22DiCuiPart(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T22DiCuiPartColumn), Me.dt760_109.T22DiCuiPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T22 follows the same getter/setter pairing as T22DiCuiPart, on its own column.
        ''' </summary>
        Public Property T22() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T22Column), Me.dt760_109.T22Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T22Column), value, Me.dt760_109.T22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed through unchanged. This form has no setter.
        ''' </summary>
        Public ReadOnly Property T22(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T22Column), Me.dt760_109.T22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T23Minusv column, read with bolNegative set to False and written through SetField like
        ''' the other Int64 columns.
        ''' </summary>
        Public Property T23Minusv() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T23MinusvColumn), Me.dt760_109.T23MinusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T23MinusvColumn), value, Me.dt760_109.T23MinusvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for T23Minusv that lets the caller set bolNegative.
        ''' </summary>
        Public ReadOnly Property T23Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T23MinusvColumn), Me.dt760_109.T23MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' T23 column, using the same plain accessor as T23Minusv.
        ''' </summary>
        Public Property T23() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T23Column), Me.dt760_109.T23Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T23Column), value, Me.dt760_109.T23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this overload of T23 lets the caller supply bolNegative.
        ''' </summary>
        Public ReadOnly Property T23(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T23Column), Me.dt760_109.T23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_T24 is read with GetFieldShort, which takes no bolNegative argument, so this column
        ''' has no overload with that parameter.
        ''' </summary>
        Public Property Calc_T24() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.Calc_T24Column), Me.dt760_109.Calc_T24Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The check tests whether the value's text is a substring of "0|1". A value of 0
                ' gives "0" and 1 gives "1", and both are found. A value of 2 gives "2", -1 gives
                ' "-1" and 10 gives "10", and none of these appear in "0|1". An Int16 never
                ' formats to "|", so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value only raises a message box. No exception is thrown and the
                    ' stored field keeps bridator previous value, so callers cannot tell from the
                    ' setter whether the assignment took effect.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T24 della tabella 760_109", value.ToString))
                Else
                    ' This line runs only for 0 or 1, so through this property the column is
                    ' written with no other value.
                    Me.SetField(Me(Me.dt760_109.Calc_T24Column), value, Me.dt760_109.Calc_T24Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' T24 column, with the bolNegative flag fixed to False in the getter.
        ''' </summary>
        Public Property T24() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24Column), Me.dt760_109.T24Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T24Column), value, Me.dt760_109.T24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T24 that passes the caller's bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property T24(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24Column), Me.dt760_109.T24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T24AltroC2 column, using the same Int64 getter/setter pair as T24.
        ''' </summary>
        Public Property T24AltroC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC2Column), Me.dt760_109.T24AltroC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T24AltroC2Column), value, Me.dt760_109.T24AltroC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T24AltroC2 overload that takes bolNegative.
        ''' </summary>
        Public ReadOnly Property T24AltroC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC2Column), Me.dt760_109.T24AltroC2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' T24AltroC3 column, with the same shape as T24AltroC2 but bound to its own column object.
        ''' </summary>
        Public Property T24AltroC3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC3Column), Me.dt760_109.T24AltroC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T24AltroC3Column), value, Me.dt760_109.T24AltroC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T24AltroC3 that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property T24AltroC3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC3Column), Me.dt760_109.T24AltroC3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T24AltroC4 column. Its getter passes False, and its setter delegates to SetField.
        ''' </summary>
        Public Property T24AltroC4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC4Column), Me.dt760_109.T24AltroC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T24AltroC4Column), value, Me.dt760_109.T24AltroC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T24AltroC4 overload that takes bolNegative.
        ''' </summary>
        Public ReadOnly Property T24AltroC4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T24AltroC4Column), Me.dt760_109.T24AltroC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T25DiCui column, using the plain Int64 accessor.
        ''' </summary>
        Public Property T25DiCui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T25DiCuiColumn), Me.dt760_109.T25DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T25DiCuiColumn), value, Me.dt760_109.T25DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T25DiCui that lets the caller choose bolNegative.
        ''' </summary>
        Public ReadOnly Property T25DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T25DiCuiColumn), Me.dt760_109.T25DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T25 column. It reads and writes its own cell with the same helpers as T25DiCui.
        ''' </summary>
        Public Property T25() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T25Column), Me.dt760_109.T25Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T25Column), value, Me.dt760_109.T25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T25 overload that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property T25(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T25Column), Me.dt760_109.T25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T26 column. Unlike Calc_T24, its setter applies no range check before SetField.
        ''' </summary>
        Public Property T26() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T26Column), Me.dt760_109.T26Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T26Column), value, Me.dt760_109.T26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T26 overload that passes bolNegative through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property T26(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T26Column), Me.dt760_109.T26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T27 column, read with bolNegative set to False.
        ''' </summary>
        Public Property T27() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T27Column), Me.dt760_109.T27Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T27Column), value, Me.dt760_109.T27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T27 overload that takes the caller's flag.
        ''' </summary>
        Public ReadOnly Property T27(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T27Column), Me.dt760_109.T27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T28 column, using the plain Int64 accessor.
        ''' </summary>
        Public Property T28() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T28Column), Me.dt760_109.T28Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T28Column), value, Me.dt760_109.T28Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T28 that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property T28(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T28Column), Me.dt760_109.T28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T29 column. Its getter and setter both name T29Column, so the read and the write address
        ''' the same cell.
        ''' </summary>
        Public Property T29() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T29Column), Me.dt760_109.T29Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T29Column), value, Me.dt760_109.T29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T29 overload that takes bolNegative.
        ''' </summary>
        Public ReadOnly Property T29(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T29Column), Me.dt760_109.T29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T30 column, with the bolNegative flag fixed to False.
        ''' </summary>
        Public Property T30() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T30Column), Me.dt760_109.T30Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T30Column), value, Me.dt760_109.T30Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T30 overload that passes the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property T30(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T30Column), Me.dt760_109.T30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T31 column, using the same Int64 getter/setter pair as the columns above.
        ''' </summary>
        Public Property T31() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T31Column), Me.dt760_109.T31Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T31Column), value, Me.dt760_109.T31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T31 overload that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property T31(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T31Column), Me.dt760_109.T31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T32Bar is the only String column in the row. It has no bolNegative overload, because
        ''' GetFieldString takes no such flag.
        ''' </summary>
        Public Property T32Bar() As String
            Get
                ' Text is read through GetFieldString, so bridator handling of an empty or null cell
                ' follows the base class, not this row.
                Return Me.GetFieldString(Me(Me.dt760_109.T32BarColumn), Me.dt760_109.T32BarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is handed to SetField as given, with no check against a list of
                ' allowed values like Calc_T24's.
                Me.SetField(Me(Me.dt760_109.T32BarColumn), value, Me.dt760_109.T32BarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' T32 column, which is Int64 even though the T32Bar column next to it is text.
        ''' </summary>
        Public Property T32() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T32Column), Me.dt760_109.T32Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T32Column), value, Me.dt760_109.T32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of T32 that forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property T32(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T32Column), Me.dt760_109.T32Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' T33Minusv column, using the same Int64 getter/setter pair as T23Minusv.
        ''' </summary>
        Public Property T33Minusv() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T33MinusvColumn), Me.dt760_109.T33MinusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_109.T33MinusvColumn), value, Me.dt760_109.T33MinusvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only T33Minusv overload that lets the caller choose bolNegative.
        ''' </summary>
        Public ReadOnly Property T33Minusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T33MinusvColumn), Me.dt760_109.T33MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region
End Class
