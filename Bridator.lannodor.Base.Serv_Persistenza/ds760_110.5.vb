' Gives each row of the 760_110 table typed Long accessors for a run of NumCapi columns, each tied
' to one column object reached through dt760_110. Every column gets two members. One is a
' read/write property that passes the raw cell value and the column's name to GetFieldlong or
' SetField. The other is a read-only overload that adds a bolNegative flag to the same
' GetFieldlong call. The properties keep no state of their own and need no call order, since
' conversion and the meaning of the flag are left to GetFieldlong and SetField.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_110
    Inherits DataSetBase

    Partial Public Class _760_110Row
        Inherits DataRowBase

        ''' <summary>
        ''' Visual Basic chooses between the two NumCapi3 members by their parameter lists. So
        ''' row.NumCapi3 or row.NumCapi3 = 5 selects this read/write form, while row.NumCapi3(True)
        ''' selects the read-only overload below.
        ''' </summary>
        Public Property NumCapi3() As Long
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn, so the stored object
                ' reaches GetFieldlong unconverted, including DBNull.Value for an empty cell; the
                ' Long returned here is whatever that helper makes of it.
                Return GetFieldlong(Me(Me.dt760_110.NumCapi3Column), Me.dt760_110.NumCapi3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The current cell value is read through the indexer and handed to SetField with
                ' the new Long and the column name, so the write goes through that helper instead
                ' of assigning Me(column) directly; what happens to the old value is decided
                ' there.
                Me.SetField(Me(Me.dt760_110.NumCapi3Column), Value, Me.dt760_110.NumCapi3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No setter is declared, so a statement such as row.NumCapi3(True) = 1 does not compile;
        ''' writes always go through the parameterless form, and this overload differs from it only
        ''' in the third argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NumCapi3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi3Column), Me.dt760_110.NumCapi3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each N column follows bridator plain counterpart with the same two-member pattern, and
        ''' only the column referenced changes. If the column name is copied wrongly here, the
        ''' property silently reads or writes the neighbouring column and no error is raised.
        ''' </summary>
        Public Property NumCapiN3() As Long
            Get
                ' All three references here name NumCapiN3Column, so the cell value and the name
                ' argument always describe the same column; GetFieldlong and SetField receive no
                ' other link between them.
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN3Column), Me.dt760_110.NumCapiN3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN3Column), Value, Me.dt760_110.NumCapiN3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative overload exists for N columns just as for plain ones, so the flag is not
        ''' tied to the N in a name, and every column in this row can be read either way.
        ''' </summary>
        Public ReadOnly Property NumCapiN3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN3Column), Me.dt760_110.NumCapiN3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Column 26 follows N3 rather than 4 because declarations interleave each low index with
        ''' the one 23 higher: 3 with 26, 4 with 27, up to 7 with 30. Find a member by name, not by
        ''' position.
        ''' </summary>
        Public Property NumCapi26() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi26Column), Me.dt760_110.NumCapi26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi26Column), Value, Me.dt760_110.NumCapi26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi26Column), Me.dt760_110.NumCapi26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumCapiN26 pairs with NumCapi26 as NumCapiN3 pairs with NumCapi3, so each step of the
        ''' index adds four columns; for k = 4 they are NumCapi4, NumCapiN4, NumCapi27 and
        ''' NumCapiN27.
        ''' </summary>
        Public Property NumCapiN26() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN26Column), Me.dt760_110.NumCapiN26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN26Column), Value, Me.dt760_110.NumCapiN26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN26Column), Me.dt760_110.NumCapiN26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Value is typed Long, so Integer arguments widen without loss, and a number such as
        ''' 2147483648, which overflows Integer, still fits here before it reaches SetField.
        ''' </summary>
        Public Property NumCapi4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi4Column), Me.dt760_110.NumCapi4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi4Column), Value, Me.dt760_110.NumCapi4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi4Column), Me.dt760_110.NumCapi4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN4Column), Me.dt760_110.NumCapiN4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN4Column), Value, Me.dt760_110.NumCapiN4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN4Column), Me.dt760_110.NumCapiN4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi27() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi27Column), Me.dt760_110.NumCapi27Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi27Column), Value, Me.dt760_110.NumCapi27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' row.NumCapi27(True) and row.NumCapi27(False) both read the same cell; any difference
        ''' between the two results comes only from how GetFieldlong uses the flag.
        ''' </summary>
        Public ReadOnly Property NumCapi27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi27Column), Me.dt760_110.NumCapi27Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN27() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN27Column), Me.dt760_110.NumCapiN27Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN27Column), Value, Me.dt760_110.NumCapiN27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN27Column), Me.dt760_110.NumCapiN27Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi5() As Long
            Get
                ' Nothing is cached in the row: every get re-reads the cell through the indexer,
                ' so the next read hands GetFieldlong whatever the cell holds at that moment,
                ' however it was put there.
                Return GetFieldlong(Me(Me.dt760_110.NumCapi5Column), Me.dt760_110.NumCapi5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi5Column), Value, Me.dt760_110.NumCapi5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi5Column), Me.dt760_110.NumCapi5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN5Column), Me.dt760_110.NumCapiN5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN5Column), Value, Me.dt760_110.NumCapiN5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN5Column), Me.dt760_110.NumCapiN5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The index 28 is 5 plus 23, which is why NumCapi28 and NumCapiN28 sit directly after the
        ''' pair for column 5.
        ''' </summary>
        Public Property NumCapi28() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi28Column), Me.dt760_110.NumCapi28Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi28Column), Value, Me.dt760_110.NumCapi28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi28Column), Me.dt760_110.NumCapi28Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN28() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN28Column), Me.dt760_110.NumCapiN28Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN28Column), Value, Me.dt760_110.NumCapiN28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN28Column), Me.dt760_110.NumCapiN28Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every getter and setter repeats dt760_110 on each access rather than holding the column
        ''' in a local, so the properties stay one expression each.
        ''' </summary>
        Public Property NumCapi6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi6Column), Me.dt760_110.NumCapi6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi6Column), Value, Me.dt760_110.NumCapi6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi6Column), Me.dt760_110.NumCapi6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN6Column), Me.dt760_110.NumCapiN6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN6Column), Value, Me.dt760_110.NumCapiN6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN6Column), Me.dt760_110.NumCapiN6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Column 29 is 6 plus 23, keeping the same four-column grouping as the earlier steps.
        ''' </summary>
        Public Property NumCapi29() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi29Column), Me.dt760_110.NumCapi29Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi29Column), Value, Me.dt760_110.NumCapi29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi29Column), Me.dt760_110.NumCapi29Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN29() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN29Column), Me.dt760_110.NumCapiN29Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN29Column), Value, Me.dt760_110.NumCapiN29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN29Column), Me.dt760_110.NumCapiN29Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumCapi7 and NumCapiN7 are the last low-index pair; only NumCapi30 follows them.
        ''' </summary>
        Public Property NumCapi7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi7Column), Me.dt760_110.NumCapi7Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi7Column), Value, Me.dt760_110.NumCapi7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi7Column), Me.dt760_110.NumCapi7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN7Column), Me.dt760_110.NumCapiN7Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapiN7Column), Value, Me.dt760_110.NumCapiN7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapiN7Column), Me.dt760_110.NumCapiN7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumCapi30 ends the member list on a plain column, since 7 plus 23 gives 30. It is the
        ''' one index here with no N property after it, so its only accessors are this read/write
        ''' form and the flag overload below.
        ''' </summary>
        Public Property NumCapi30() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi30Column), Me.dt760_110.NumCapi30Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_110.NumCapi30Column), Value, Me.dt760_110.NumCapi30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_110.NumCapi30Column), Me.dt760_110.NumCapi30Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
