Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_166
    Inherits DataSetBase
    Partial Public Class _760_166Row
        Inherits DataRowBase

#Region " Variables "
#End Region

        ''' <summary>
        ''' Each of the twenty amount fields follows one pattern: a read/write property with no
        ''' argument, plus a read-only overload taking bolNegative. The values are Decimal, so
        ''' amounts keep exact base-10 digits. For example, 0.1 plus 0.2 gives exactly 0.3 rather
        ''' than a binary approximation.
        ''' </summary>
        Public Property S_RJ() As Decimal
            Get
                ' The parameterless getter always passes False, so S_RJ and S_RJ(False) return the
                ' same value, and every other field is built the same way. Me(column) is the
                ' DataRow indexer on the current version. On a deleted row it throws
                ' DeletedRowInaccessibleException before GetFieldDec is reached.
                Return GetFieldDec(Me(dt760_166.S_RJColumn), dt760_166.S_RJColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the cell's current value, the new value and the column name.
                ' The name is taken from the column object rather than typed as a literal, so
                ' renaming the column in the table keeps this accessor pointing at it.
                SetField(Me(dt760_166.S_RJColumn), Value, dt760_166.S_RJColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload has no setter, so bolNegative affects only reads. Every write goes
        ''' through the parameterless setter, which takes no flag.
        ''' </summary>
        Public ReadOnly Property S_RJ(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded unchanged, so this overload differs from the
                ' parameterless getter only when the caller passes True.
                Return GetFieldDec(Me(dt760_166.S_RJColumn), dt760_166.S_RJColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_TN repeats the S_RJ pattern with its own column; both properties share one name, and
        ''' VB picks between them by argument count, so S_TN reads or writes and S_TN(x) only reads.
        ''' </summary>
        Public Property S_TN() As Decimal
            Get
                ' The cell is fetched through the indexer before GetFieldDec runs, so a column
                ' object belonging to another table makes the indexer throw ArgumentException and
                ' GetFieldDec is never called.
                Return GetFieldDec(Me(dt760_166.S_TNColumn), dt760_166.S_TNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Arguments are evaluated left to right before the call, so the old cell value is
                ' read before Value is handed over; on a deleted row that read throws, as in the
                ' getter, and nothing is written.
                SetField(Me(dt760_166.S_TNColumn), Value, dt760_166.S_TNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as S_TN(True) = 5D does not
        ''' compile, and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S_TN(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Under Option Strict Off a non-Boolean argument is converted implicitly, so
                ' S_TN(1) behaves like S_TN(True) and S_TN(0) like S_TN(False).
                Return GetFieldDec(Me(dt760_166.S_TNColumn), dt760_166.S_TNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Nothing is cached in this class: each getter reads the row again, so a value written
        ''' through S_GN is seen at once by the next read of S_GN or S_GN(True).
        ''' </summary>
        Public Property S_GN() As Decimal
            Get
                ' If GetFieldDec's declared result is not Decimal, Option Strict Off lets the
                ' narrowing to the property's Decimal happen at run time, and a value that cannot
                ' convert throws InvalidCastException there.
                Return GetFieldDec(Me(dt760_166.S_GNColumn), dt760_166.S_GNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter's parameter is Decimal, so under Option Strict Off a Double or
                ' Integer argument is converted before this line runs and SetField always receives
                ' a Decimal.
                SetField(Me(dt760_166.S_GNColumn), Value, dt760_166.S_GNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here produces the same GetFieldDec call as the parameterless S_GN getter,
        ''' so the two can be swapped wherever the flag is known to be off.
        ''' </summary>
        Public ReadOnly Property S_GN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_GNColumn), dt760_166.S_GNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' No property here depends on another, so changing the column reference in the S_GC pair
        ''' affects only that field.
        ''' </summary>
        Public Property S_GC() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_GCColumn), dt760_166.S_GCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_GCColumn), Value, dt760_166.S_GCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller evaluates the flag before the getter runs, so an expression such as
        ''' S_GC(amount &lt; 0) chooses the behaviour per call rather than per row.
        ''' </summary>
        Public ReadOnly Property S_GC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_GCColumn), dt760_166.S_GCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The accessors need dt760_166 to expose S_PNColumn; if that member returned Nothing, the
        ''' indexer call comes first and throws ArgumentNullException before ColumnName is ever
        ''' read.
        ''' </summary>
        Public Property S_PN() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_PNColumn), dt760_166.S_PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The column object is looked up twice on this line, once for the current value
                ' and once for its name, and both lookups must name the same column or the value
                ' and name passed to SetField would disagree.
                SetField(Me(dt760_166.S_PNColumn), Value, dt760_166.S_PNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_PN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_PNColumn), dt760_166.S_PNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_CE, like every field here, is exposed only as Decimal, with no Nullable form, so any
        ''' handling of an empty cell is left to GetFieldDec.
        ''' </summary>
        Public Property S_CE() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_CEColumn), dt760_166.S_CEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_CEColumn), Value, dt760_166.S_CEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_CE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_CEColumn), dt760_166.S_CEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The fields from S_RI onward keep the same two-property layout, so adding a field means
        ''' copying one pair and pointing it at the new column in every place the column is named.
        ''' </summary>
        Public Property S_RI() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RIColumn), dt760_166.S_RIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RIColumn), Value, dt760_166.S_RIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RI(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The DataRow indexer reads the default version, so while an edit is open on the
                ' row, this returns the proposed value rather than the current one.
                Return GetFieldDec(Me(dt760_166.S_RIColumn), dt760_166.S_RIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RMColumn), dt760_166.S_RMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RMColumn), Value, dt760_166.S_RMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RMColumn), dt760_166.S_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assigning S_RQ the value it already holds still goes to SetField; whether an unchanged
        ''' value is skipped is decided there, not here.
        ''' </summary>
        Public Property S_RQ() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RQColumn), dt760_166.S_RQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RQColumn), Value, dt760_166.S_RQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RQColumn), dt760_166.S_RQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RU() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RUColumn), dt760_166.S_RUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RUColumn), Value, dt760_166.S_RUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RUColumn), dt760_166.S_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The indexer is only read in these setters and never assigned, so every write to the
        ''' table goes through SetField on DataRowBase.
        ''' </summary>
        Public Property S_RV() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RVColumn), dt760_166.S_RVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RVColumn), Value, dt760_166.S_RVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RVColumn), dt760_166.S_RVColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The literal False in this getter is the one place the flag is fixed for S_RK; changing
        ''' it would alter S_RK without touching S_RK(False).
        ''' </summary>
        Public Property S_RK() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RKColumn), dt760_166.S_RKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RKColumn), Value, dt760_166.S_RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RKColumn), dt760_166.S_RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal keeps up to 28 or 29 significant digits, so sums of these amounts fail only near
        ''' 7.9E28, and then they throw OverflowException instead of losing digits.
        ''' </summary>
        Public Property S_RO() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_ROColumn), dt760_166.S_ROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_ROColumn), Value, dt760_166.S_ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_ROColumn), dt760_166.S_ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RSColumn), dt760_166.S_RSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RSColumn), Value, dt760_166.S_RSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RSColumn), dt760_166.S_RSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RZ() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RZColumn), dt760_166.S_RZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RZColumn), Value, dt760_166.S_RZColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RZ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RZColumn), dt760_166.S_RZColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Value is declared ByVal, so whatever SetField's own signature is, it cannot change the
        ''' caller's variable through this setter.
        ''' </summary>
        Public Property S_FC() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_FCColumn), dt760_166.S_FCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_FCColumn), Value, dt760_166.S_FCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_FCColumn), dt760_166.S_FCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal equality ignores scale, so a stored 1.50D compares equal to 1.5D when a read of
        ''' S_RX is checked against an expected amount.
        ''' </summary>
        Public Property S_RX() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RXColumn), dt760_166.S_RXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_RXColumn), Value, dt760_166.S_RXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RXColumn), dt760_166.S_RXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_AC() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_ACColumn), dt760_166.S_ACColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_ACColumn), Value, dt760_166.S_ACColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_ACColumn), dt760_166.S_ACColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_NF keeps the paired layout; its flagged overload below is the last one in the class.
        ''' </summary>
        Public Property S_NF() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_NFColumn), dt760_166.S_NFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_166.S_NFColumn), Value, dt760_166.S_NFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S_NR below has no matching overload, so a call written as S_NR(True) does not compile,
        ''' because a Decimal result cannot take an argument.
        ''' </summary>
        Public ReadOnly Property S_NF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_NFColumn), dt760_166.S_NFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_NR is the only field here without a read-only bolNegative overload, so it can only be
        ''' read with the flag off.
        ''' </summary>
        Public Property S_NR() As Decimal
            Get
                ' The fixed False sends every read of S_NR down the same GetFieldDec path as the
                ' parameterless getters of the other nineteen fields.
                Return GetFieldDec(Me(dt760_166.S_NRColumn), dt760_166.S_NRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Like every setter above, this passes the current cell first, then the new value,
                ' then the column name, so SetField sees the old and new amounts together.
                SetField(Me(dt760_166.S_NRColumn), Value, dt760_166.S_NRColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
