' Gives typed access to the cells of one row of the 760_029 table by adding properties to the
' nested row class. Every property gets its column object from the dt760_029 member and reads the
' row's cell for that column. It passes the cell and the column's name to a typed read helper, or
' passes the new value and the name to SetField on write. Amount and rate columns pair a
' read/write property, which reads with the sign flag False, with a read-only overload that lets
' the caller choose the flag. N7Tass alone is a Short, has no overload and checks values before
' storing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase



    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Long amount column. The parameterless getter always calls GetFieldlong with False, so a
        ''' caller that wants the other flag value must use the overload below.
        ''' </summary>
        Public Property N6OneriDed() As Long
            Get
                ' The column object is used twice, once to index the row and once for its
                ' ColumnName. Switching this property to another column means editing both
                ' references here, in the setter and in the overload.
                Return GetFieldlong(Me.Item(Me.dt760_029.N6OneriDedColumn), Me.dt760_029.N6OneriDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No check is made on the value before SetField, so any Long is passed on
                ' unchanged, including zero or a negative number.
                SetField(Me.Item(Me.dt760_029.N6OneriDedColumn), value, Me.dt760_029.N6OneriDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload over the same column. N6OneriDed(x) and N6OneriDed differ only in the
        ''' flag handed to GetFieldlong, and writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property N6OneriDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N6OneriDedColumn), Me.dt760_029.N6OneriDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6TerzoSettore() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N6TerzoSettoreColumn), Me.dt760_029.N6TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N6TerzoSettoreColumn), value, Me.dt760_029.N6TerzoSettoreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded as given, so N6TerzoSettore(False) makes exactly the same
        ''' GetFieldlong call as the parameterless N6TerzoSettore.
        ''' </summary>
        Public ReadOnly Property N6TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N6TerzoSettoreColumn), Me.dt760_029.N6TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here to N10DaRS422, the Long properties repeat the N6OneriDed shape. Only the
        ''' column object changes, so another amount column can be added by copying one pair and
        ''' substituting its column in all six places.
        ''' </summary>
        Public Property N7DiCui() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N7DiCuiColumn), Me.dt760_029.N7DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N7DiCuiColumn), value, Me.dt760_029.N7DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N7DiCuiColumn), Me.dt760_029.N7DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The one rate field in the row, held as Decimal and read through GetFieldDec instead of
        ''' GetFieldlong. Bridator parameterless read also passes False as the sign option.
        ''' </summary>
        Public Property N7Ali() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_029.N7AliColumn), Me.dt760_029.N7AliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The same SetField call serves this Decimal value as it does the Long ones. No
                ' range check is applied to the rate, unlike the N7Tass setter.
                SetField(Me.Item(Me.dt760_029.N7AliColumn), value, Me.dt760_029.N7AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_029.N7AliColumn), Me.dt760_029.N7AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag field limited to 0 or 1. Unlike the amounts, it has no overload taking a sign
        ''' option, and bridator read goes through GetFieldShort, which takes no such argument.
        ''' </summary>
        Public Property N7Tass() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dt760_029.N7TassColumn), Me.dt760_029.N7TassColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value.ToString() is searched for as a substring of the text 0|1. For a Short,
                ' only 0 and 1 give a matching string: 2 gives "2" and -1 gives "-1", and neither
                ' is found.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value is reported in a message box and then dropped. No exception
                    ' is raised and SetField is not called, so the caller cannot tell from the
                    ' setter alone that nothing was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N7Tass della tabella 760_029", value.ToString()))
                Else
                    ' Reached only for 0 or 1, which are then stored the same way as the other
                    ' columns.
                    SetField(Me.Item(Me.dt760_029.N7TassColumn), value, Me.dt760_029.N7TassColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' N7 is its own Long column, separate from N7DiCui, N7Ali and N7Tass, and each of these
        ''' resolves its own column object.
        ''' </summary>
        Public Property N7() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N7Column), Me.dt760_029.N7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N7Column), value, Me.dt760_029.N7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N7Column), Me.dt760_029.N7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8ADiCui() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N8ADiCuiColumn), Me.dt760_029.N8ADiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' N8ADiCui and N8A are stored independently; this setter does not compare one
                ' value with the other.
                SetField(Me.Item(Me.dt760_029.N8ADiCuiColumn), value, Me.dt760_029.N8ADiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8ADiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N8ADiCuiColumn), Me.dt760_029.N8ADiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8A() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N8AColumn), Me.dt760_029.N8AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N8AColumn), value, Me.dt760_029.N8AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N8AColumn), Me.dt760_029.N8AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N9() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9Column), Me.dt760_029.N9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N9Column), value, Me.dt760_029.N9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9Column), Me.dt760_029.N9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N9DaRS174c2 and N9DaRS174c5 use different columns despite their similar names. When a
        ''' block is copied to make the other, every column reference in the getter, setter and
        ''' overload must be changed.
        ''' </summary>
        Public Property N9DaRS174c2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9DaRS174c2Column), Me.dt760_029.N9DaRS174c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N9DaRS174c2Column), value, Me.dt760_029.N9DaRS174c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9DaRS174c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9DaRS174c2Column), Me.dt760_029.N9DaRS174c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N9DaRS174c5() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9DaRS174c5Column), Me.dt760_029.N9DaRS174c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N9DaRS174c5Column), value, Me.dt760_029.N9DaRS174c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9DaRS174c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N9DaRS174c5Column), Me.dt760_029.N9DaRS174c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' All the N10 columns below are plain Long amounts with the same accessor pair. None of
        ''' them has a check or a default of its own.
        ''' </summary>
        Public Property N10DaRS520() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS520Column), Me.dt760_029.N10DaRS520Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS520Column), value, Me.dt760_029.N10DaRS520Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS520(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS520Column), Me.dt760_029.N10DaRS520Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS523() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS523Column), Me.dt760_029.N10DaRS523Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS523Column), value, Me.dt760_029.N10DaRS523Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS523(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS523Column), Me.dt760_029.N10DaRS523Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS152c1() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS152c1Column), Me.dt760_029.N10DaRS152c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS152c1Column), value, Me.dt760_029.N10DaRS152c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS152c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS152c1Column), Me.dt760_029.N10DaRS152c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS171() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS171Column), Me.dt760_029.N10DaRS171Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS171Column), value, Me.dt760_029.N10DaRS171Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS171(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS171Column), Me.dt760_029.N10DaRS171Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS184() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS184Column), Me.dt760_029.N10DaRS184Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS184Column), value, Me.dt760_029.N10DaRS184Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS184(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS184Column), Me.dt760_029.N10DaRS184Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name passed to the helpers is read from the column object's ColumnName, not written
        ''' out as text. It therefore always matches whatever name N10DaRS172c34Column carries.
        ''' </summary>
        Public Property N10DaRS172c34() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS172c34Column), Me.dt760_029.N10DaRS172c34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS172c34Column), value, Me.dt760_029.N10DaRS172c34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS172c34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS172c34Column), Me.dt760_029.N10DaRS172c34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS156() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS156Column), Me.dt760_029.N10DaRS156Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS156Column), value, Me.dt760_029.N10DaRS156Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10DaRS156(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS156Column), Me.dt760_029.N10DaRS156Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10DaRS422() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS422Column), Me.dt760_029.N10DaRS422Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt760_029.N10DaRS422Column), value, Me.dt760_029.N10DaRS422Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row. Like the others, it reads the cell on every call and keeps no
        ''' copy of the value in the row class.
        ''' </summary>
        Public ReadOnly Property N10DaRS422(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dt760_029.N10DaRS422Column), Me.dt760_029.N10DaRS422Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
