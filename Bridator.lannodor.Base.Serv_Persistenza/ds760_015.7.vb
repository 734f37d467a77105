' Exposes the decimal cells of each row in the dt760_015 table as typed properties on the nested
' row class _760_015Row, built on DataRowBase, for slots 18 to 22 of the Cos, Spe, Ded and Res
' column families. Every read goes through the DataRow indexer to fetch the raw cell, then hands
' that value, the column name and a sign flag to the inherited GetFieldDec. Every write hands the
' current cell, the new value and the column name to the inherited SetField. The properties share
' no state beyond the row itself, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

    Partial Public Class _760_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for the slot 18 Cos cell. The getter looks the cell up by its
        ''' DataColumn object and passes GetFieldDec the fixed flag False, so it always matches the
        ''' overload below when that is called with False. The setter does no checking of its own
        ''' and leaves any conversion or validation to SetField.
        ''' </summary>
        Public Property C_Cos5_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_18Column), dt760_015.C_Cos5_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Cos5_18Column), Value, dt760_015.C_Cos5_18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that takes a parameter and sends the caller's bolNegative straight to
        ''' GetFieldDec. It is ReadOnly, so assignments always resolve to the parameterless property
        ''' above. For example, row.C_Cos5_18(True) becomes GetFieldDec(cell, name, True), while
        ''' row.C_Cos5_18 becomes GetFieldDec(cell, name, False).
        ''' </summary>
        Public ReadOnly Property C_Cos5_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_18Column), dt760_015.C_Cos5_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each accessor names its column member twice: once to fetch the cell and once for
        ''' ColumnName. If only one of the two is changed while editing, the value of one column is
        ''' read or written under the name of another.
        ''' </summary>
        Public Property C_Spe5_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_18Column), dt760_015.C_Spe5_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Spe5_18Column), Value, dt760_015.C_Spe5_18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_18Column), dt760_015.C_Spe5_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The slot 18 Ded pair follows the same pattern as Cos and Spe. Only the column member
        ''' differs, so a copy-and-paste edit must update the getter, the setter and the overload
        ''' together.
        ''' </summary>
        Public Property C_Ded5_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_18Column), dt760_015.C_Ded5_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Ded5_18Column), Value, dt760_015.C_Ded5_18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Ded5_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_18Column), dt760_015.C_Ded5_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Completes slot 18 with the Res column. Assigning row.C_Res5_18 = 3.5D calls SetField
        ''' with the cell's current value, 3.5 and the Res5_18 column name, in that argument order.
        ''' </summary>
        Public Property C_Res5_18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_18Column), dt760_015.C_Res5_18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Res5_18Column), Value, dt760_015.C_Res5_18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Res5_18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_18Column), dt760_015.C_Res5_18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 19 starts here. The numeric suffix in each property name has to match the suffix of
        ''' the dt760_015 column member it uses, because nothing else ties the property to its
        ''' column.
        ''' </summary>
        Public Property C_Cos5_19() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_19Column), dt760_015.C_Cos5_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Cos5_19Column), Value, dt760_015.C_Cos5_19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pass-through overload as in slot 18. Whatever GetFieldDec does with the flag
        ''' applies to this column in exactly the same way.
        ''' </summary>
        Public ReadOnly Property C_Cos5_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_19Column), dt760_015.C_Cos5_19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Spe5_19() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_19Column), dt760_015.C_Spe5_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Spe5_19Column), Value, dt760_015.C_Spe5_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_19Column), dt760_015.C_Spe5_19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Ded5_19() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_19Column), dt760_015.C_Ded5_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Ded5_19Column), Value, dt760_015.C_Ded5_19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A parameterless call to this ReadOnly overload is impossible. Overload resolution picks
        ''' it only when a Boolean argument is supplied.
        ''' </summary>
        Public ReadOnly Property C_Ded5_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_19Column), dt760_015.C_Ded5_19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Res5_19() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_19Column), dt760_015.C_Res5_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing goes through SetField even when the value is unchanged. Any effect
                ' SetField has on the row therefore follows every assignment.
                SetField(Me(dt760_015.C_Res5_19Column), Value, dt760_015.C_Res5_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Res5_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_19Column), dt760_015.C_Res5_19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 20 follows the same four-figure order, with the suffix changed in each reference to
        ''' the column and bridator name.
        ''' </summary>
        Public Property C_Cos5_20() As Decimal
            Get
                ' The getter reads the slot 20 Cos cell at the moment of the call. No value is
                ' cached in the row object, so changes made directly through the DataRow indexer
                ' appear here immediately.
                Return GetFieldDec(Me(dt760_015.C_Cos5_20Column), dt760_015.C_Cos5_20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Cos5_20Column), Value, dt760_015.C_Cos5_20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The sign-flag overload for slot 20 Cos keeps the same argument order as every other
        ''' overload: cell value, then column name, then flag.
        ''' </summary>
        Public ReadOnly Property C_Cos5_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_20Column), dt760_015.C_Cos5_20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Spe5_20() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_20Column), dt760_015.C_Spe5_20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Spe5_20Column), Value, dt760_015.C_Spe5_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_20Column), dt760_015.C_Spe5_20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Ded5_20() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_20Column), dt760_015.C_Ded5_20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Ded5_20Column), Value, dt760_015.C_Ded5_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Ded5_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_20Column), dt760_015.C_Ded5_20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Res5_20() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_20Column), dt760_015.C_Res5_20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter passes Me(column) rather than the column object itself, so SetField
                ' receives the cell's current content next to the new Value.
                SetField(Me(dt760_015.C_Res5_20Column), Value, dt760_015.C_Res5_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Res5_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_20Column), dt760_015.C_Res5_20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 21 uses the same layout. Keeping the Cos, Spe, Ded, Res order across slots makes
        ''' any block whose suffix does not match bridator neighbours easy to spot.
        ''' </summary>
        Public Property C_Cos5_21() As Decimal
            Get
                ' Slot 21 accessors repeat the slot 20 calls with the suffix changed, and the
                ' getter again passes the constant False.
                Return GetFieldDec(Me(dt760_015.C_Cos5_21Column), dt760_015.C_Cos5_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Cos5_21Column), Value, dt760_015.C_Cos5_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Cos5_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' For example, row.C_Cos5_21(False) and row.C_Cos5_21 produce identical
                ' GetFieldDec calls. Only a True argument leads to a different call.
                Return GetFieldDec(Me(dt760_015.C_Cos5_21Column), dt760_015.C_Cos5_21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Spe5_21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_21Column), dt760_015.C_Spe5_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Spe5_21Column), Value, dt760_015.C_Spe5_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_21Column), dt760_015.C_Spe5_21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Ded5_21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_21Column), dt760_015.C_Ded5_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Ded5_21Column), Value, dt760_015.C_Ded5_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Ded5_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_21Column), dt760_015.C_Ded5_21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_Res5_21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_21Column), dt760_015.C_Res5_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter for Res5_21 writes to the column that its getter and overload read,
                ' which keeps the three accessors of this slot consistent.
                SetField(Me(dt760_015.C_Res5_21Column), Value, dt760_015.C_Res5_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Res5_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Res5_21Column), dt760_015.C_Res5_21Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 22 starts the same sequence. Bridator getters and setters reference the _22 columns
        ''' only.
        ''' </summary>
        Public Property C_Cos5_22() As Decimal
            Get
                ' Slot 22 Cos reads its cell in the same way, through the DataRow indexer keyed by
                ' the column object.
                Return GetFieldDec(Me(dt760_015.C_Cos5_22Column), dt760_015.C_Cos5_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Cos5_22Column), Value, dt760_015.C_Cos5_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Cos5_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Cos5_22Column), dt760_015.C_Cos5_22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The slot 22 Spe pair follows the same order as the earlier slots, with Cos coming before
        ''' Spe and Spe before Ded.
        ''' </summary>
        Public Property C_Spe5_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Spe5_22Column), dt760_015.C_Spe5_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_015.C_Spe5_22Column), Value, dt760_015.C_Spe5_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_Spe5_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag reaches GetFieldDec unchanged, and this overload adds no logic of its
                ' own.
                Return GetFieldDec(Me(dt760_015.C_Spe5_22Column), dt760_015.C_Spe5_22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The slot 22 Ded accessor reads and writes only the Ded5_22 column. Its getter uses the
        ''' same constant False as every other parameterless getter.
        ''' </summary>
        Public Property C_Ded5_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_015.C_Ded5_22Column), dt760_015.C_Ded5_22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter forwards the current Ded5_22 cell, the new decimal and the column
                ' name to SetField, as in every earlier slot.
                SetField(Me(dt760_015.C_Ded5_22Column), Value, dt760_015.C_Ded5_22Column.ColumnName)
            End Set
        End Property

    End Class

End Class
