Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload: bolNegative goes unchanged to GetFieldlong, so the caller
        ''' chooses the variant on every read, and nothing read through it is stored back.
        ''' </summary>
        Public Overloads ReadOnly Property H_5(ByVal bolNegative As Boolean) As Long
            Get
                ' Each read goes through the row's default indexer for the column at call time and
                ' hands that cell to GetFieldlong. Nothing is cached in the row, so two reads can
                ' return different values if the cell changes in between.
                Return GetFieldlong(Me(dt760_005.H_5Column), dt760_005.H_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless overload is the only one with a setter. Bridator getter always passes
        ''' False, so H_6() and H_6(False) make the same GetFieldlong call and return the same
        ''' value.
        ''' </summary>
        Public Overloads Property H_6() As Long
            Get
                ' Under Option Strict Off a numeric argument narrows to Boolean. H_6(0) therefore
                ' behaves like this getter, while any non-zero argument, for example H_6(2),
                ' selects the flag overload with True.
                Return GetFieldlong(Me(dt760_005.H_6Column), dt760_005.H_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The same column object supplies both the cell and the name handed to
                ' SetField, so the name passed always belongs to the column being written.
                SetField(Me(dt760_005.H_6Column), Value, dt760_005.H_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value read here to H_6() writes what GetFieldlong returned with the flag
        ''' set, which can differ from the stored value when bolNegative is True.
        ''' </summary>
        Public Overloads ReadOnly Property H_6(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this overload is ReadOnly, an assignment such as H_6(True) = 5 is
                ' rejected at compile time. Only the parameterless form can be assigned.
                Return GetFieldlong(Me(dt760_005.H_6Column), dt760_005.H_6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C_, S11Piena_ and PerdIll_ members follow the H_6 layout: a read/write pair with
        ''' the flag fixed to False, plus a read-only overload that takes the flag. A column
        ''' added here needs both members so callers can use either form.
        ''' </summary>
        Public Overloads Property C_1() As Long
            Get
                ' A bare C_1 with no argument list binds to this getter rather than the flag
                ' overload, since only this member accepts zero arguments.
                Return GetFieldlong(Me(dt760_005.C_1Column), dt760_005.C_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(dt760_005.C_1Column) is evaluated as an argument before SetField runs, so
                ' SetField receives the cell as it stood before this assignment, together with the
                ' new Value.
                SetField(Me(dt760_005.C_1Column), Value, dt760_005.C_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag changes only what GetFieldlong is asked to return for C_1. The cell
                ' itself is read the same way as in the parameterless getter.
                Return GetFieldlong(Me(dt760_005.C_1Column), dt760_005.C_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_2Column), dt760_005.C_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when the setter runs. Under Option Strict Off a Double
                ' assigned by the caller is rounded first, so 2.5 arrives as 2 and 3.5 as 4,
                ' because CLng rounds halves to the even number.
                SetField(Me(dt760_005.C_2Column), Value, dt760_005.C_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_2Column), dt760_005.C_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In this part of the partial class the C_ group has no suffix 3, so C_2 is followed
        ''' directly by C_4. The S11Piena_ and PerdIll_ groups run from 1 to 6 without a gap.
        ''' </summary>
        Public Overloads Property C_4() As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_4Column), dt760_005.C_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off a string such as "12" is converted to 12 before this
                ' setter runs. Text that cannot convert throws InvalidCastException at the
                ' assignment, so SetField is never reached.
                SetField(Me(dt760_005.C_4Column), Value, dt760_005.C_4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_4(ByVal bolNegative As Boolean) As Long
            Get
                ' Because bolNegative is passed straight through, C_4(False) and C_4 give the same
                ' result, and only C_4(True) can differ.
                Return GetFieldlong(Me(dt760_005.C_4Column), dt760_005.C_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_5() As Long
            Get
                ' The getter and the flag overload for C_5 hand GetFieldlong the same cell and
                ' name. The third argument is the only difference, and here it is fixed to False.
                Return GetFieldlong(Me(dt760_005.C_5Column), dt760_005.C_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter checks no range, so every Long, including negative values, is passed
                ' to SetField as given.
                SetField(Me(dt760_005.C_5Column), Value, dt760_005.C_5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_5Column), dt760_005.C_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_6() As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_6Column), dt760_005.C_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An exception thrown by SetField propagates straight to the code that assigned
                ' C_6, since the setter has no handler.
                SetField(Me(dt760_005.C_6Column), Value, dt760_005.C_6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.C_6Column), dt760_005.C_6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each member names bridator column four times: the cell and the name in the getter, and
        ''' again in the setter. When copying a block for another suffix, change all four,
        ''' because a leftover reference still compiles and quietly reads or writes a
        ''' neighbouring column.
        ''' </summary>
        Public Overloads Property S11Piena_1() As Long
            Get
                ' Suffixes 1 through 6 each get one read/write member and one flag overload, which
                ' gives twelve property members in the S11Piena_ group.
                Return GetFieldlong(Me(dt760_005.S11Piena_1Column), dt760_005.S11Piena_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes the cell first, the new Value second and the column name last.
                ' Every setter in this class uses that same order.
                SetField(Me(dt760_005.S11Piena_1Column), Value, dt760_005.S11Piena_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_1Column), dt760_005.S11Piena_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S11Piena_2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_2Column), dt760_005.S11Piena_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S11Piena_2Column), Value, dt760_005.S11Piena_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_2(ByVal bolNegative As Boolean) As Long
            Get
                ' The argument is evaluated once and forwarded, so an expression with side effects
                ' passed as the flag runs once for each read of S11Piena_2.
                Return GetFieldlong(Me(dt760_005.S11Piena_2Column), dt760_005.S11Piena_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S11Piena_3() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_3Column), dt760_005.S11Piena_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S11Piena_3Column), Value, dt760_005.S11Piena_3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_3Column), dt760_005.S11Piena_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S11Piena_4() As Long
            Get
                ' The getter fetches S11Piena_4Column from dt760_005 twice, once for the indexer
                ' and once for ColumnName. Because both fetches name the same property, the cell
                ' and the name stay paired.
                Return GetFieldlong(Me(dt760_005.S11Piena_4Column), dt760_005.S11Piena_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S11Piena_4Column), Value, dt760_005.S11Piena_4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_4Column), dt760_005.S11Piena_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S11Piena_5() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_5Column), dt760_005.S11Piena_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S11Piena_5Column), Value, dt760_005.S11Piena_5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_5Column), dt760_005.S11Piena_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S11Piena_6() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_6Column), dt760_005.S11Piena_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S11Piena_6Column), Value, dt760_005.S11Piena_6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S11Piena_6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S11Piena_6Column), dt760_005.S11Piena_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_1() As Long
            Get
                ' The PerdIll_ members repeat the layout of the earlier groups for suffixes 1 to
                ' 6. They differ from the S11Piena_ members only in the column they use.
                Return GetFieldlong(Me(dt760_005.PerdIll_1Column), dt760_005.PerdIll_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdIll_1Column), Value, dt760_005.PerdIll_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_1Column), dt760_005.PerdIll_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_2Column), dt760_005.PerdIll_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An assignment such as row.PerdIll_2 = row.PerdIll_1 first reads PerdIll_1
                ' through its False-flag getter, then passes that Long to this setter.
                SetField(Me(dt760_005.PerdIll_2Column), Value, dt760_005.PerdIll_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_2Column), dt760_005.PerdIll_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_3() As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_3Column), dt760_005.PerdIll_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdIll_3Column), Value, dt760_005.PerdIll_3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_3(ByVal bolNegative As Boolean) As Long
            Get
                ' A Boolean variable passed as the flag lets one call site switch between both
                ' read modes without choosing an overload at compile time.
                Return GetFieldlong(Me(dt760_005.PerdIll_3Column), dt760_005.PerdIll_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_4() As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_4Column), dt760_005.PerdIll_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdIll_4Column), Value, dt760_005.PerdIll_4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_4Column), dt760_005.PerdIll_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_5() As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_5Column), dt760_005.PerdIll_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An increment such as row.PerdIll_5 += 1 calls the parameterless getter, adds one
                ' to the Long and then calls this setter. When the getter returns Long.MaxValue,
                ' the addition throws OverflowException before SetField runs.
                SetField(Me(dt760_005.PerdIll_5Column), Value, dt760_005.PerdIll_5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_5Column), dt760_005.PerdIll_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdIll_6() As Long
            Get
                Return GetFieldlong(Me(dt760_005.PerdIll_6Column), dt760_005.PerdIll_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.PerdIll_6Column), Value, dt760_005.PerdIll_6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdIll_6(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is received by value, so GetFieldlong cannot change the caller's
                ' variable through this call, whatever its own parameter passing is.
                Return GetFieldlong(Me(dt760_005.PerdIll_6Column), dt760_005.PerdIll_6Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
