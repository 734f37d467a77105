' Exposes each column of one data row as a typed property: amounts as Int64, two rates and a count
' as Int16, and one code as String. Every getter fetches the raw cell through the row's default
' indexer, using a column object taken from dt760_199, and hands that cell together with the
' column's name to a base-class helper that turns it into the typed result. Every setter hands the
' new value, the same cell and the name to SetField. Each amount comes as a pair sharing one name:
' a read-write property whose getter fixes the flag to False, and a read-only overload that
' forwards a caller-chosen flag. Option Strict Off lets implicit narrowing conversions and late
' binding compile here, so a type mismatch between a cell and a helper shows up only at run time.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' VB picks among same-named properties by argument list, so row.S114_RecACEInn_c7 reaches
        ''' this member and row.S114_RecACEInn_c7(True) reaches the overload below; assignment can
        ''' only target this parameterless form.
        ''' </summary>
        Public Property S114_RecACEInn_c7() As Int64
            Get
                ' Me(column) yields the raw cell, and the column name travels alongside it.
                ' Passing the fixed False means a plain read gives the same result as calling the
                ' overload with False.
                Return GetFieldLong(Me(dt760_199.S114_RecACEInn_c7Column), dt760_199.S114_RecACEInn_c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The property type limits what reaches SetField to whole numbers in the Int64
                ' range; the cell, value and name all refer to the same column as the getter
                ' above.
                SetField(Me(dt760_199.S114_RecACEInn_c7Column), value, dt760_199.S114_RecACEInn_c7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so the flag only affects reads; writes still go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property S114_RecACEInn_c7(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same cell and same name as the plain getter. The only difference is that
                ' bolNegative is forwarded in place of False.
                Return GetFieldLong(Me(dt760_199.S114_RecACEInn_c7Column), dt760_199.S114_RecACEInn_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S254c3 to S254c5 repeat the pair pattern with nothing changed but the column. In each
        ''' pair the getter, the setter and the overload must all name the same column, or a
        ''' property would read one cell and write another.
        ''' </summary>
        Public Property S254c3() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c3Column), dt760_199.S254c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Setting this field leaves the flagged overload with nothing extra to update,
                ' since both read the same cell.
                SetField(Me(dt760_199.S254c3Column), value, dt760_199.S254c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S254c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c3Column), dt760_199.S254c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S254c4() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c4Column), dt760_199.S254c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S254c4Column), value, dt760_199.S254c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S254c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c4Column), dt760_199.S254c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S254c5() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c5Column), dt760_199.S254c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S254c5Column), value, dt760_199.S254c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S254c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S254c5Column), dt760_199.S254c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S255 group has six fields, c1 to c6, each built as the same Int64 pair over its own
        ''' column.
        ''' </summary>
        Public Property S255c1() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c1Column), dt760_199.S255c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S255c1Column), value, dt760_199.S255c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c1Column), dt760_199.S255c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c2() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c2Column), dt760_199.S255c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S255c2Column), value, dt760_199.S255c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c2Column), dt760_199.S255c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c3() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c3Column), dt760_199.S255c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As with every amount setter here, no range or sign check runs before SetField;
                ' whatever the Int64 holds is passed on.
                SetField(Me(dt760_199.S255c3Column), value, dt760_199.S255c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c3Column), dt760_199.S255c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c4() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c4Column), dt760_199.S255c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S255c4Column), value, dt760_199.S255c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c4Column), dt760_199.S255c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c5() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c5Column), dt760_199.S255c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S255c5Column), value, dt760_199.S255c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c5Column), dt760_199.S255c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c6() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c6Column), dt760_199.S255c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S255c6Column), value, dt760_199.S255c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S255c6Column), dt760_199.S255c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S256 group has five fields, c1 to c5, again one plain read-write property and one
        ''' flagged read-only overload each.
        ''' </summary>
        Public Property S256c1() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c1Column), dt760_199.S256c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S256c1Column), value, dt760_199.S256c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c1Column), dt760_199.S256c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c2() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c2Column), dt760_199.S256c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S256c2Column), value, dt760_199.S256c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c2Column), dt760_199.S256c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c3() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c3Column), dt760_199.S256c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S256c3Column), value, dt760_199.S256c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c3Column), dt760_199.S256c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c4() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c4Column), dt760_199.S256c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S256c4Column), value, dt760_199.S256c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c4Column), dt760_199.S256c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c5() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S256c5Column), dt760_199.S256c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S256c5Column), value, dt760_199.S256c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c5(ByVal bolNegative As Boolean) As Int64
            Get
                ' The last of the S256 overloads; the rate fields that follow break the pair
                ' pattern.
                Return GetFieldLong(Me(dt760_199.S256c5Column), dt760_199.S256c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Rates are Int16 and read with GetFieldShort, which takes no negative flag. So unlike the
        ''' amounts, each rate has a single accessor and no overload. Values outside -32768 to 32767
        ''' cannot be passed to this setter because of bridator Int16 type.
        ''' </summary>
        Public Property S420Aliquota() As Int16
            Get
                ' Only the cell and the name are handed to GetFieldShort, so this read always has
                ' the same form whatever the caller wants.
                Return GetFieldShort(Me(dt760_199.S420AliquotaColumn), dt760_199.S420AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The same SetField name is used in this class with Int64, Int16 and String
                ' values, always with the cell first, the value second and the column name third.
                SetField(Me(dt760_199.S420AliquotaColumn), value, dt760_199.S420AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property S421Aliquota() As Int16
            Get
                ' Second rate, built exactly like S420Aliquota but over its own column.
                Return GetFieldShort(Me(dt760_199.S421AliquotaColumn), dt760_199.S421AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Me(dt760_199.S421AliquotaColumn), value, dt760_199.S421AliquotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Despite sitting among the rate and code fields, this is an amount with the same plain
        ''' and flagged pair as the S25x fields. Bridator plain getter also passes False.
        ''' </summary>
        Public Property S470Res() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S470ResColumn), dt760_199.S470ResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S470ResColumn), value, dt760_199.S470ResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S470Res(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reading S470Res(False) gives the same result as the plain S470Res getter, since
                ' both make the same call with the same flag.
                Return GetFieldLong(Me(dt760_199.S470ResColumn), dt760_199.S470ResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S470c3 follows the same Int64 pair layout, keyed on its own column.
        ''' </summary>
        Public Property S470c3() As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S470c3Column), dt760_199.S470c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_199.S470c3Column), value, dt760_199.S470c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S470c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_199.S470c3Column), dt760_199.S470c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S491CodZES() As String
            Get
                ' The only String field in the row. GetFieldString takes no flag and the property
                ' has no overload, so every read and write goes through this one accessor. What
                ' comes back for an empty or null cell is up to GetFieldString.
                Return GetFieldString(Me(dt760_199.S491CodZESColumn), dt760_199.S491CodZESColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is passed to SetField exactly as given; this setter does no trimming,
                ' length check or null check of its own.
                SetField(Me(dt760_199.S491CodZESColumn), value, dt760_199.S491CodZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the rates, this count is Int16 with a single read-write accessor and no negative
        ''' flag. Bridator range is limited by Int16, not by the column.
        ''' </summary>
        Public Property S491NumPerImp() As Int16
            Get
                ' Read the same way as the two rates: cell and column name only, with no flag.
                Return GetFieldShort(Me(dt760_199.S491NumPerImpColumn), dt760_199.S491NumPerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Last setter in the row; like the rates, it passes an Int16 to SetField over this
                ' field's own column.
                SetField(Me(dt760_199.S491NumPerImpColumn), value, dt760_199.S491NumPerImpColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
