' Gives the dataset's nested row type _760_168Row typed Long access to eighteen columns: codes D7
' and D8, E1 through E9, and F1 through F7. Every getter passes the base GetFieldlong three
' things: the cell value read through the row indexer, that column's ColumnName, and a Boolean
' flag. Every setter passes the base SetField the cell value, the new Long and the same
' ColumnName. All column objects come from dt760_168, so each accessor relies on it exposing the
' matching column. No state is held here beyond the row's cells, and the accessors need no
' particular order of calls.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml.Serialization

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_168

    Inherits DataSetBase

    Partial Public Class _760_168Row
        Inherits DataRowBase

        ''' <summary>
        ''' This parameterless form is the only one that can be assigned, since the Boolean overload
        ''' below is ReadOnly. VB picks between the two by argument count, so row.Tot_S1_CodD7
        ''' resolves here and row.Tot_S1_CodD7(True) resolves to the overload.
        ''' </summary>
        Public Property Tot_S1_CodD7() As Long
            Get
                ' Me(column) goes through the DataRow indexer, so GetFieldlong receives the cell's
                ' value as an Object rather than the column itself, and DBNull.Value when the cell
                ' is null. The column name reaches the base method only through the second
                ' argument.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD7Column), dt760_168.Tot_S1_CodD7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's present value first and the new Long second, so the
                ' base method sees old and new side by side together with the column's name; the
                ' row class does not compare them itself.
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD7Column), Value, dt760_168.Tot_S1_CodD7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column object and bridator ColumnName are passed together. When adding or renaming a
        ''' code, the setter, the plain getter and this overload must all name the same column,
        ''' or writes and reads will land on different fields.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodD7(ByVal bolNegative As Boolean) As Long
            Get
                ' Makes exactly the plain getter's call except for the third argument. Example:
                ' after row.Tot_S1_CodD7 = 500, both row.Tot_S1_CodD7 and row.Tot_S1_CodD7(False)
                ' call GetFieldlong with the same cell, name and False. Only
                ' row.Tot_S1_CodD7(True) changes that flag, so any difference in the result comes
                ' from the base method.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD7Column), dt760_168.Tot_S1_CodD7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodD8() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD8Column), dt760_168.Tot_S1_CodD8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD8Column), Value, dt760_168.Tot_S1_CodD8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every Boolean overload in this row, it has no setter, so row.Tot_S1_CodD8(True) =
        ''' 10 does not compile; writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodD8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD8Column), dt760_168.Tot_S1_CodD8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodE1() As Long
            Get
                ' Nothing is cached in the row class. Each read goes back through the indexer, so
                ' it reflects whatever the E1 cell holds when it is called, including changes made
                ' directly on the DataRow.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE1Column), dt760_168.Tot_S1_CodE1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE1Column), Value, dt760_168.Tot_S1_CodE1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE1Column), dt760_168.Tot_S1_CodE1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodE2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE2Column), dt760_168.Tot_S1_CodE2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' MyBase binds the call to the inherited SetField, so a SetField override declared
                ' in this row class would not be reached from these setters; the getters use
                ' MyBase the same way for GetFieldlong.
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE2Column), Value, dt760_168.Tot_S1_CodE2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE2Column), dt760_168.Tot_S1_CodE2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodE3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE3Column), dt760_168.Tot_S1_CodE3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE3Column), Value, dt760_168.Tot_S1_CodE3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE3Column), dt760_168.Tot_S1_CodE3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodE4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE4Column), dt760_168.Tot_S1_CodE4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE4Column), Value, dt760_168.Tot_S1_CodE4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE4Column), dt760_168.Tot_S1_CodE4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodE5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE5Column), dt760_168.Tot_S1_CodE5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE5Column), Value, dt760_168.Tot_S1_CodE5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE5Column), dt760_168.Tot_S1_CodE5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' From here on each code repeats the same three calls. Keep False in every plain
        ''' getter so that all totals read the same way by default; one code with True would
        ''' quietly change only bridator own results.
        ''' </summary>
        Public Property Tot_S1_CodE6() As Long
            Get
                ' The Value parameter is a Long, so a caller holding a Decimal or Double must
                ' convert it first. Any overflow or rounding in that conversion happens at the
                ' call site, before SetField runs.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE6Column), dt760_168.Tot_S1_CodE6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE6Column), Value, dt760_168.Tot_S1_CodE6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE6Column), dt760_168.Tot_S1_CodE6Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodE7() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE7Column), dt760_168.Tot_S1_CodE7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE7Column), Value, dt760_168.Tot_S1_CodE7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE7Column), dt760_168.Tot_S1_CodE7Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodE8() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE8Column), dt760_168.Tot_S1_CodE8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE8Column), Value, dt760_168.Tot_S1_CodE8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE8Column), dt760_168.Tot_S1_CodE8Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodE9() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE9Column), dt760_168.Tot_S1_CodE9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodE9Column), Value, dt760_168.Tot_S1_CodE9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodE9Column), dt760_168.Tot_S1_CodE9Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodF1() As Long
            Get
                ' If the F1 cell is null, the indexer yields DBNull.Value and the returned Long is
                ' decided entirely by GetFieldlong, because this getter adds no null check of its
                ' own; the same holds for every code here.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF1Column), dt760_168.Tot_S1_CodF1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF1Column), Value, dt760_168.Tot_S1_CodF1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF1Column), dt760_168.Tot_S1_CodF1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodF2() As Long
            Get
                ' ColumnName is read from the column object on every call, so renaming
                ' Tot_S1_CodF2Column's ColumnName changes the name sent to the base method with no
                ' edit to this code.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF2Column), dt760_168.Tot_S1_CodF2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF2Column), Value, dt760_168.Tot_S1_CodF2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF2Column), dt760_168.Tot_S1_CodF2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodF3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF3Column), dt760_168.Tot_S1_CodF3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF3Column), Value, dt760_168.Tot_S1_CodF3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF3Column), dt760_168.Tot_S1_CodF3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodF4() As Long
            Get
                ' On a row in the Deleted state the DataRow indexer throws when Me(column) is
                ' evaluated. So this getter, the F4 setter and the F4 overload all fail before any
                ' base method is called.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF4Column), dt760_168.Tot_S1_CodF4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF4Column), Value, dt760_168.Tot_S1_CodF4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF4Column), dt760_168.Tot_S1_CodF4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tot_S1_CodF5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF5Column), dt760_168.Tot_S1_CodF5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF5Column), Value, dt760_168.Tot_S1_CodF5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF5(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing a Boolean variable rather than a literal lets a single call site choose
                ' per row which reading of the F5 value it asks for, with the same cell and name
                ' either way.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF5Column), dt760_168.Tot_S1_CodF5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A new code added to section one needs bridator own column on _760_168DataTable, and both
        ''' the property and bridator overload must use that column's name, or the property cannot be
        ''' resolved.
        ''' </summary>
        Public Property Tot_S1_CodF6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF6Column), dt760_168.Tot_S1_CodF6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF6Column), Value, dt760_168.Tot_S1_CodF6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF6Column), dt760_168.Tot_S1_CodF6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodF7() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF7Column), dt760_168.Tot_S1_CodF7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F7's setter keeps the argument order used by every setter here: cell value, new
                ' Long, then ColumnName. The Boolean flag exists only on the read side, and no
                ' setter passes one to SetField.
                MyBase.SetField(Me(dt760_168.Tot_S1_CodF7Column), Value, dt760_168.Tot_S1_CodF7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodF7Column), dt760_168.Tot_S1_CodF7Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
