' Provides typed access to the columns of one row in the 760_241 table, reading and writing each
' cell through the inherited helpers GetFieldlong, GetFieldShort and SetField. Every Int64 column
' has two forms: a read-write property whose getter always passes False as the third GetFieldlong
' argument, and a read-only overload that passes on a caller-chosen bolNegative. The single Int16
' column, CN3_Flag, is read through GetFieldShort, which takes no such flag, and is written only
' after its value passes a check against the text "0|1". Each accessor takes both the column
' object and its ColumnName from dt760_241, so the cell and the name handed to the helpers come
' from the same column. With Option Strict Off, implicit narrowing conversions and late-bound
' calls in these accessors compile without explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_241
    Inherits DataSetBase

#Region "_760_241Row"
    Partial Public Class _760_241Row
        Inherits DataRowBase

        ''' <summary>
        ''' CN3DaCS sets the pattern for every Int64 column below. Because the getter passes False,
        ''' reading CN3DaCS gives the same result as CN3DaCS(False). A change to how one Int64
        ''' column is read or written has to be copied into each of these blocks to keep them alike.
        ''' </summary>
        Public Property CN3DaCS() As Int64 'LCPL
            Get
                ' Me.Item(column) is the cell for that column in this row. That cell, the column's
                ' name and the flag all go to GetFieldlong, which produces the Int64 that is
                ' returned.
                Return GetFieldlong(Me.Item(dt760_241.CN3DaCSColumn), dt760_241.CN3DaCSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                ' The write goes through SetField rather than straight into the cell, so whatever
                ' SetField does on write applies to every column in this class.
                SetField(Me.Item(dt760_241.CN3DaCSColumn), Value, dt760_241.CN3DaCSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter. Callers
        ''' that need bolNegative set to True must use this form, because the parameterless getter
        ''' fixes it at False. It has no setter, so all writes go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property CN3DaCS(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3DaCSColumn), dt760_241.CN3DaCSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN3DaRSPiena() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3DaRSPienaColumn), dt760_241.CN3DaRSPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN3DaRSPienaColumn), Value, dt760_241.CN3DaRSPienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN3DaRSPiena(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3DaRSPienaColumn), dt760_241.CN3DaRSPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN3_Flag is the only Int16 column and the only one with a validated setter.
        ''' GetFieldShort takes no bolNegative argument, so this column has no read-only overload.
        ''' </summary>
        Public Property CN3_Flag() As Int16 'INTE
            Get
                Return GetFieldShort(Me.Item(dt760_241.CN3_FlagColumn), dt760_241.CN3_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16) 'INTE
                ' The check is a substring test on the text "0|1", not a lookup in a list. For an
                ' Int16, the value's text matches only for 0 and 1. Values such as 2, 10 and -1
                ' produce "2", "10" and "-1", none of which appears in "0|1". When editing this
                ' string, remember that any substring passes: with "0|12", the value 1 would also
                ' be accepted, because "1" appears inside "12".
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only raises a modal message box. The setter then returns
                    ' without writing, so the row keeps bridator previous value and the caller gets no
                    ' exception. Code that assigns this flag cannot tell from the call itself
                    ' whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CN3_Flag della tabella 760_241", Value.ToString))
                Else
                    ' This line runs only for 0 or 1, so this property never hands SetField any
                    ' other value.
                    SetField(Me.Item(dt760_241.CN3_FlagColumn), Value, dt760_241.CN3_FlagColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' CN3c1 through CN3c3 use the same read-write pair as CN3DaCS. When copying a block to add
        ''' a column, every dt760_241 reference in it must change together, or the cell and the name
        ''' passed to the helpers would describe different columns.
        ''' </summary>
        Public Property CN3c1() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c1Column), dt760_241.CN3c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN3c1Column), Value, dt760_241.CN3c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like CN3DaCS(bolNegative), calling this with False returns the same value as the
        ''' parameterless CN3c1.
        ''' </summary>
        Public ReadOnly Property CN3c1(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c1Column), dt760_241.CN3c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN3c2() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c2Column), dt760_241.CN3c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN3c2Column), Value, dt760_241.CN3c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN3c2(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c2Column), dt760_241.CN3c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN3c3() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c3Column), dt760_241.CN3c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN3c3Column), Value, dt760_241.CN3c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN3c3(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN3c3Column), dt760_241.CN3c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN4c1 to CN4c4 have the same shape. Values go in and out as Int64, and unlike CN3_Flag,
        ''' the setter passes them to SetField with no range or allowed-value check here.
        ''' </summary>
        Public Property CN4c1() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c1Column), dt760_241.CN4c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN4c1Column), Value, dt760_241.CN4c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN4c1(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c1Column), dt760_241.CN4c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN4c2() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c2Column), dt760_241.CN4c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN4c2Column), Value, dt760_241.CN4c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN4c2(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c2Column), dt760_241.CN4c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN4c3() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c3Column), dt760_241.CN4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN4c3Column), Value, dt760_241.CN4c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN4c3(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c3Column), dt760_241.CN4c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN4c4() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c4Column), dt760_241.CN4c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN4c4Column), Value, dt760_241.CN4c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN4c4(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN4c4Column), dt760_241.CN4c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN5DaCS71 and CN5 use different dt760_241 columns, and nothing in these accessors keeps
        ''' their values in step.
        ''' </summary>
        Public Property CN5DaCS71() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN5DaCS71Column), dt760_241.CN5DaCS71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN5DaCS71Column), Value, dt760_241.CN5DaCS71Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN5DaCS71(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN5DaCS71Column), dt760_241.CN5DaCS71Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN5() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN5Column), dt760_241.CN5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN5Column), Value, dt760_241.CN5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN5(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN5Column), dt760_241.CN5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' All the CN6 columns from here to the end use the same GetFieldlong and SetField pair.
        ''' None of them has a validation check, so any Int64 value reaches SetField.
        ''' </summary>
        Public Property CN6DaCS22() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaCS22Column), dt760_241.CN6DaCS22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaCS22Column), Value, dt760_241.CN6DaCS22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaCS22(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaCS22Column), dt760_241.CN6DaCS22Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN6DaNX87c3() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaNX87c3Column), dt760_241.CN6DaNX87c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaNX87c3Column), Value, dt760_241.CN6DaNX87c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaNX87c3(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaNX87c3Column), dt760_241.CN6DaNX87c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN6RispEn() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6RispEnColumn), dt760_241.CN6RispEnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6RispEnColumn), Value, dt760_241.CN6RispEnColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6RispEn(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6RispEnColumn), dt760_241.CN6RispEnColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN6DaNX and CN6DaNX87c3 are independent columns. Assigning one leaves the other as it
        ''' was, as far as this code goes.
        ''' </summary>
        Public Property CN6DaNX() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaNXColumn), dt760_241.CN6DaNXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaNXColumn), Value, dt760_241.CN6DaNXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaNX(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaNXColumn), dt760_241.CN6DaNXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CN6DaMX() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMXColumn), dt760_241.CN6DaMXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaMXColumn), Value, dt760_241.CN6DaMXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaMX(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMXColumn), dt760_241.CN6DaMXColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' These accessors do not tie CN6DaMXDiCuiEr to CN6DaMX. Any required relation between
        ''' their values must be checked by the caller.
        ''' </summary>
        Public Property CN6DaMXDiCuiEr() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMXDiCuiErColumn), dt760_241.CN6DaMXDiCuiErColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaMXDiCuiErColumn), Value, dt760_241.CN6DaMXDiCuiErColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN6DaMXDiCuiEr(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMXDiCuiErColumn), dt760_241.CN6DaMXDiCuiErColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CN6DaMX25c2 is likewise read and written on its own, with no link to the other CN6DaMX
        ''' columns here.
        ''' </summary>
        Public Property CN6DaMX25c2() As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMX25c2Column), dt760_241.CN6DaMX25c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64) 'LCPL
                SetField(Me.Item(dt760_241.CN6DaMX25c2Column), Value, dt760_241.CN6DaMX25c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every bolNegative overload in this class, the flag is passed on unchanged, so
        ''' its effect on the returned value is decided entirely inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CN6DaMX25c2(ByVal bolNegative As Boolean) As Int64 'LCPL
            Get
                Return GetFieldlong(Me.Item(dt760_241.CN6DaMX25c2Column), dt760_241.CN6DaMX25c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
#End Region

End Class
