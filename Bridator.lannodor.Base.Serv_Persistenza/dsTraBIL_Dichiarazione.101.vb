Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The first argument is the cell's current value, read through the row's default indexer
        ''' with the column object. It is not the column itself. Only the second argument carries
        ''' the column's name.
        ''' </summary>
        Public Property OltreD11b() As Long
            Get
                ' The column name is passed next to the cell value, so the helper gets the field's
                ' name as well as bridator content. Take both from the same column object, or the name
                ' will describe a different cell.
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD11bColumn), Me.dtBIL_006.OltreD11bColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no bolNegative, so callers pass the value with the sign they want
                ' stored. The flag only exists on the read side.
                SetField(Me(Me.dtBIL_006.OltreD11bColumn), Value, Me.dtBIL_006.OltreD11bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount has two members: a read-write property and a read-only overload that takes
        ''' bolNegative. The parameterless getter makes the same call with False, so a change to the
        ''' column or the helper has to be made in both.
        ''' </summary>
        Public ReadOnly Property OltreD11b(ByVal bolNegative As Boolean) As Long
            Get
                ' VB picks the overload by argument count. So row.OltreD11b reaches the
                ' parameterless property and row.OltreD11b(True) reaches this one. A Long result
                ' cannot be indexed, so the parenthesised form with a Boolean always means this
                ' overload.
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD11bColumn), Me.dtBIL_006.OltreD11bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oltre5D11b binds to Oltre5D11bColumn in six places across the pair. If this block is
        ''' copied to add an amount, every one of those references must be renamed, or two
        ''' properties will read and write the same cell.
        ''' </summary>
        Public Property Oltre5D11b() As Long
            Get
                ' With bolNegative fixed to False, this is the same call as Oltre5D11b(False). A
                ' stored 250, for example, comes back identically from both.
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D11bColumn), Me.dtBIL_006.Oltre5D11bColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's value as it stands before the write, alongside the
                ' new Value and the column name.
                SetField(Me(Me.dtBIL_006.Oltre5D11bColumn), Value, Me.dtBIL_006.Oltre5D11bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter on this overload, so an assignment such as row.Oltre5D11b(True) = 5
        ''' does not compile. Writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Oltre5D11b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D11bColumn), Me.dtBIL_006.Oltre5D11bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D12 is the only item here with companion DaContab and DaImposte figures. Those two are
        ''' Decimal while D12 itself is Long, so comparing them needs a conversion.
        ''' </summary>
        Public Property D12() As Long
            Get
                ' In an expression such as D12 = D12DaContab, the Long widens to Decimal. So D12 =
                ' 100 against D12DaContab = 100.40 compares unequal, and no rounding is applied to
                ' the Decimal side.
                Return GetFieldLong(Me(Me.dtBIL_006.D12Column), Me.dtBIL_006.D12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long. With Option Strict on, assigning a Decimal here is a compile
                ' error. With it off, the Decimal is first rounded half to even, so 100.5 is
                ' stored as 100 and 101.5 as 102.
                SetField(Me(Me.dtBIL_006.D12Column), Value, Me.dtBIL_006.D12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.D12Column), Me.dtBIL_006.D12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarD12, EntroD12, OltreD12 and Oltre5D12 follow the D12 pattern exactly. Each is a Long
        ''' bound to its own column on dtBIL_006, read with GetFieldLong and written with SetField.
        ''' </summary>
        Public Property VarD12() As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.VarD12Column), Me.dtBIL_006.VarD12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.VarD12Column), Value, Me.dtBIL_006.VarD12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.VarD12Column), Me.dtBIL_006.VarD12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroD12() As Long
            Get
                ' The parameterless getter hardcodes False. Code that needs EntroD12 with
                ' bolNegative True must call the overload explicitly rather than this property.
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD12Column), Me.dtBIL_006.EntroD12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.EntroD12Column), Value, Me.dtBIL_006.EntroD12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD12Column), Me.dtBIL_006.EntroD12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OltreD12 and OltreD11b differ only in the column they bind. Nothing in this row links
        ''' the two cells, so each must be read and written through its own property.
        ''' </summary>
        Public Property OltreD12() As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD12Column), Me.dtBIL_006.OltreD12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.OltreD12Column), Value, Me.dtBIL_006.OltreD12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD12Column), Me.dtBIL_006.OltreD12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oltre5D12 reads and writes only Oltre5D12Column. Assigning it leaves OltreD12 and D12
        ''' unchanged.
        ''' </summary>
        Public Property Oltre5D12() As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D12Column), Me.dtBIL_006.Oltre5D12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.Oltre5D12Column), Value, Me.dtBIL_006.Oltre5D12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oltre5D12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D12Column), Me.dtBIL_006.Oltre5D12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D12DaContab and D12DaImposte are the only Decimal members here and are read through
        ''' GetFieldDec, while every other amount is Long and read through GetFieldLong. When a
        ''' column is added or retyped, keep the helper, the property type and the setter's Value
        ''' type in step.
        ''' </summary>
        Public Property D12DaContab() As Decimal
            Get
                ' GetFieldDec takes the same three arguments in the same order as GetFieldLong.
                ' Switching an amount between Long and Decimal therefore changes the helper name
                ' and the types, but not the argument list.
                Return GetFieldDec(Me(Me.dtBIL_006.D12DaContabColumn), Me.dtBIL_006.D12DaContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value arrives as a Decimal, so a fraction such as 12.75 reaches SetField
                ' unrounded. Passing it through a Long member first would turn it into 13.
                SetField(Me(Me.dtBIL_006.D12DaContabColumn), Value, Me.dtBIL_006.D12DaContabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload follows the Long ones but returns a Decimal, so any fraction is kept here
        ''' and would be rounded away if the result were assigned to one of the Long members.
        ''' </summary>
        Public ReadOnly Property D12DaContab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtBIL_006.D12DaContabColumn), Me.dtBIL_006.D12DaContabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D12DaImposte() As Decimal
            Get
                ' D12DaImposte mirrors D12DaContab on its own column. Like every parameterless
                ' getter in this row, it passes False for bolNegative.
                Return GetFieldDec(Me(Me.dtBIL_006.D12DaImposteColumn), Me.dtBIL_006.D12DaImposteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dtBIL_006.D12DaImposteColumn), Value, Me.dtBIL_006.D12DaImposteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D12DaImposte(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is chosen per call. D12DaImposte(True) and D12DaContab(False) can be
                ' read side by side without affecting each other.
                Return GetFieldDec(Me(Me.dtBIL_006.D12DaImposteColumn), Me.dtBIL_006.D12DaImposteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D13 starts a group laid out like the D12 one, with Long members only. Comparisons within
        ''' the group need no conversion.
        ''' </summary>
        Public Property D13() As Long
            Get
                ' Changing the default sign for D13 means editing the literal False on this line.
                ' Callers already using D13(True) are unaffected.
                Return GetFieldLong(Me(Me.dtBIL_006.D13Column), Me.dtBIL_006.D13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.D13Column), Value, Me.dtBIL_006.D13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D13(ByVal bolNegative As Boolean) As Long
            Get
                ' D13(True) and D13(False) query the same cell. They differ only in the flag
                ' handed to GetFieldLong.
                Return GetFieldLong(Me(Me.dtBIL_006.D13Column), Me.dtBIL_006.D13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarD13() As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.VarD13Column), Me.dtBIL_006.VarD13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing VarD13 touches only VarD13Column. Nothing here recomputes D13, EntroD13
                ' or OltreD13 from it, so keeping them consistent is up to the caller.
                SetField(Me(Me.dtBIL_006.VarD13Column), Value, Me.dtBIL_006.VarD13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.VarD13Column), Me.dtBIL_006.VarD13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroD13() As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD13Column), Me.dtBIL_006.EntroD13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.EntroD13Column), Value, Me.dtBIL_006.EntroD13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD13Column), Me.dtBIL_006.EntroD13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OltreD13() As Long
            Get
                ' OltreD13 uses OltreD13Column for both its name and its value. If the table's
                ' column is renamed, the string passed to the helper follows automatically.
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD13Column), Me.dtBIL_006.OltreD13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.OltreD13Column), Value, Me.dtBIL_006.OltreD13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OltreD13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.OltreD13Column), Me.dtBIL_006.OltreD13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oltre5D13() As Long
            Get
                ' Oltre5D13 follows the same read path as Oltre5D12. A change to how GetFieldLong
                ' treats its arguments affects every Long member in this row at once.
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D13Column), Me.dtBIL_006.Oltre5D13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.Oltre5D13Column), Value, Me.dtBIL_006.Oltre5D13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Oltre5D13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.Oltre5D13Column), Me.dtBIL_006.Oltre5D13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D14() As Long
            Get
                ' D14 opens another Long group. Its getter, setter and overload all refer to
                ' D14Column, so a retype of that column must update all three together.
                Return GetFieldLong(Me(Me.dtBIL_006.D14Column), Me.dtBIL_006.D14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.D14Column), Value, Me.dtBIL_006.D14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.D14Column), Me.dtBIL_006.D14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarD14() As Long
            Get
                ' VarD14 is read with False by default. Reading it through VarD14(True) is the
                ' only way in this row to pass the other flag value.
                Return GetFieldLong(Me(Me.dtBIL_006.VarD14Column), Me.dtBIL_006.VarD14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.VarD14Column), Value, Me.dtBIL_006.VarD14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarD14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dtBIL_006.VarD14Column), Me.dtBIL_006.VarD14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroD14() As Long
            Get
                ' EntroD14 is read the same way as EntroD12 and EntroD13. Only the column object
                ' differs between them.
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD14Column), Me.dtBIL_006.EntroD14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.EntroD14Column), Value, Me.dtBIL_006.EntroD14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroD14(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload repeats the getter above except for the flag. A rename of
                ' EntroD14Column must therefore be applied here as well as in the getter and
                ' setter.
                Return GetFieldLong(Me(Me.dtBIL_006.EntroD14Column), Me.dtBIL_006.EntroD14Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
