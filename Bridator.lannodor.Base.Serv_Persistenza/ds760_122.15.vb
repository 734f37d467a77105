' Exposes eighteen Long columns of the row type as typed properties: Tot_S1_CodE4 to E9,
' Tot_S1_CodF1 to F9 and Tot_S1_CodG1 to G3. Each column has a read/write property and a read-only
' overload that takes a Boolean flag. Reads call GetFieldlong with the row's cell for the column,
' the column name and the flag. Writes call SetField with that cell, the new value and the name.
' Every accessor takes both the cell and the name from the same dt760_122 column member, so one
' column's data is never sent under another column's name. Option Strict Off lets callers pass
' narrower or wider numeric types to the setters, which VB converts implicitly at run time.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase

    Partial Public Class _760_122Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for Tot_S1_CodE4; its getter always passes False as the flag, so
        ''' reading Tot_S1_CodE4 gives the same call as Tot_S1_CodE4(False).
        ''' </summary>
        Public Property Tot_S1_CodE4() As Long
            Get
                ' Me(column) indexes this row with the column object, while the column name is
                ' passed as a separate argument; when copying this pattern for a new column, both
                ' arguments must come from the same column member or the cell and the name would
                ' disagree.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE4Column), dt760_122.Tot_S1_CodE4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the row's current cell for the column, the new Long and the column
                ' name, but no flag, so the Boolean of the read overload has no counterpart on
                ' writes.
                SetField(Me(dt760_122.Tot_S1_CodE4Column), value, dt760_122.Tot_S1_CodE4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares the property name, because VB allows a property to be
        ''' overloaded by bridator parameter list. Tot_S1_CodE4 and Tot_S1_CodE4(True) read the same
        ''' column. The flag is passed through unchanged, and bridator effect on the value is left to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE4(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has a parameter and no setter, so an assignment such as
                ' Tot_S1_CodE4(True) = 5 does not compile; writes must go through the
                ' parameterless property.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE4Column), dt760_122.Tot_S1_CodE4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodE5() As Long
            Get
                ' Tot_S1_CodE5 and Tot_S1_CodE5(False) issue identical GetFieldlong calls: same
                ' cell, same ColumnName, flag False.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE5Column), dt760_122.Tot_S1_CodE5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' value is declared Long, so with Option Strict Off a caller assigning the Double
                ' 2.5 has it converted to 2 by VB's round-half-to-even rule before SetField runs,
                ' and a Double beyond the Long range throws OverflowException in the caller.
                SetField(Me(dt760_122.Tot_S1_CodE5Column), value, dt760_122.Tot_S1_CodE5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE5(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so any difference between Tot_S1_CodE5(True)
                ' and Tot_S1_CodE5(False) comes only from GetFieldlong.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE5Column), dt760_122.Tot_S1_CodE5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Tot_S1_CodE6 repeats the pattern; only the column member differs, so renaming a column
        ''' means changing all four references in the read/write property and both in the overload.
        ''' </summary>
        Public Property Tot_S1_CodE6() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE6Column), dt760_122.Tot_S1_CodE6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodE6Column), value, dt760_122.Tot_S1_CodE6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE6Column), dt760_122.Tot_S1_CodE6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodE7() As Long
            Get
                ' If GetFieldlong returns a type other than Long, Option Strict Off makes the
                ' conversion to this Long return implicit, so a bad value fails here at run time
                ' and not at compile time.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE7Column), dt760_122.Tot_S1_CodE7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter passes the cell before the new value, so SetField sees the stored
                ' content and the new one in the same call.
                SetField(Me(dt760_122.Tot_S1_CodE7Column), value, dt760_122.Tot_S1_CodE7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE7Column), dt760_122.Tot_S1_CodE7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodE8() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE8Column), dt760_122.Tot_S1_CodE8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodE8Column), value, dt760_122.Tot_S1_CodE8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE8Column), dt760_122.Tot_S1_CodE8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodE9() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE9Column), dt760_122.Tot_S1_CodE9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodE9Column), value, dt760_122.Tot_S1_CodE9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodE9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodE9Column), dt760_122.Tot_S1_CodE9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The F group, Tot_S1_CodF1 to Tot_S1_CodF9, uses the same shape as the E group, and every
        ''' getter reads from its own FnColumn.
        ''' </summary>
        Public Property Tot_S1_CodF1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF1Column), dt760_122.Tot_S1_CodF1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF1Column), value, dt760_122.Tot_S1_CodF1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF1(ByVal bolNegative As Boolean) As Long
            Get
                ' Calls with a Boolean argument, for example Tot_S1_CodF1(True), bind to this
                ' read-only overload; calls without one bind to the read/write property.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF1Column), dt760_122.Tot_S1_CodF1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF2() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF2Column), dt760_122.Tot_S1_CodF2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As in every setter here, the cell, the value and the name are handed over in a
                ' fixed order with the column name last, matching the argument order used in the
                ' getters.
                SetField(Me(dt760_122.Tot_S1_CodF2Column), value, dt760_122.Tot_S1_CodF2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF2Column), dt760_122.Tot_S1_CodF2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF3() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF3Column), dt760_122.Tot_S1_CodF3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF3Column), value, dt760_122.Tot_S1_CodF3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF3Column), dt760_122.Tot_S1_CodF3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF4() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF4Column), dt760_122.Tot_S1_CodF4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF4Column), value, dt760_122.Tot_S1_CodF4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF4Column), dt760_122.Tot_S1_CodF4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF5() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF5Column), dt760_122.Tot_S1_CodF5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF5Column), value, dt760_122.Tot_S1_CodF5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF5Column), dt760_122.Tot_S1_CodF5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Tot_S1_CodF6 reads and writes only the column given by Tot_S1_CodF6Column; no property
        ''' here combines values from two columns.
        ''' </summary>
        Public Property Tot_S1_CodF6() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF6Column), dt760_122.Tot_S1_CodF6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF6Column), value, dt760_122.Tot_S1_CodF6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF6Column), dt760_122.Tot_S1_CodF6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF7() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF7Column), dt760_122.Tot_S1_CodF7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF7Column), value, dt760_122.Tot_S1_CodF7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF7Column), dt760_122.Tot_S1_CodF7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' For Tot_S1_CodF8, a read followed by a write of the same number passes that number back
        ''' through SetField with the same cell and column name.
        ''' </summary>
        Public Property Tot_S1_CodF8() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF8Column), dt760_122.Tot_S1_CodF8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF8Column), value, dt760_122.Tot_S1_CodF8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF8Column), dt760_122.Tot_S1_CodF8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodF9() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF9Column), dt760_122.Tot_S1_CodF9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodF9Column), value, dt760_122.Tot_S1_CodF9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodF9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodF9Column), dt760_122.Tot_S1_CodF9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The G group holds three columns, Tot_S1_CodG1 to Tot_S1_CodG3, and ends the list of
        ''' eighteen.
        ''' </summary>
        Public Property Tot_S1_CodG1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG1Column), dt760_122.Tot_S1_CodG1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodG1Column), value, dt760_122.Tot_S1_CodG1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG1(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False here gives exactly what the parameterless Tot_S1_CodG1 returns,
                ' since that getter hard-codes False.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG1Column), dt760_122.Tot_S1_CodG1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodG2() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG2Column), dt760_122.Tot_S1_CodG2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning an Integer such as 7 widens to Long 7 without loss before SetField is
                ' called.
                SetField(Me(dt760_122.Tot_S1_CodG2Column), value, dt760_122.Tot_S1_CodG2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG2Column), dt760_122.Tot_S1_CodG2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodG3() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG3Column), dt760_122.Tot_S1_CodG3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_CodG3Column), value, dt760_122.Tot_S1_CodG3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodG3(ByVal bolNegative As Boolean) As Long
            Get
                ' The last accessor, like each one above it, takes both the indexed cell and the
                ' name from Tot_S1_CodG3Column, so all eighteen column pairs stay consistent.
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodG3Column), dt760_122.Tot_S1_CodG3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
