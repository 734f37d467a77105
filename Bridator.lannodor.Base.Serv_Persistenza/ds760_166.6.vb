Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds760_166
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_166Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each field has two accessors with the same name: a read-write property and a read-only
        ''' overload taking bolNegative. Reading the parameterless form is the same call as the
        ''' overload with False, so both give the same result for the same flag.
        ''' </summary>
        Public Property N4_Da() As Decimal
            Get
                ' Me(column) returns the stored Object, which can be DBNull.Value. Turning it into
                ' a Decimal is left to GetFieldDec, which also receives the column name.
                Return GetFieldDec(Me(dt760_166.N4_DaColumn), dt760_166.N4_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Every write goes through SetField with the column's current value, the new value
                ' and the column name. Whatever handling SetField applies is therefore the same
                ' for every field of this row.
                SetField(Me(dt760_166.N4_DaColumn), value, dt760_166.N4_DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so the flag affects reads only; writes always go through
        ''' the parameterless N4_Da. How the flag changes the returned value is decided inside
        ''' GetFieldDec, not here.
        ''' </summary>
        Public ReadOnly Property N4_Da(ByVal bolNegative As System.Boolean) As Decimal
            Get
                ' The flag is passed through unchanged, so row.N4_Da(True) and row.N4_Da(False)
                ' differ only in what GetFieldDec does with that third argument; the column and
                ' its name are the same as in the getter above.
                Return GetFieldDec(Me(dt760_166.N4_DaColumn), dt760_166.N4_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4_A follows the N4_Da pattern exactly, pointing at N4_AColumn instead, so any change
        ''' made to one field's accessors has to be repeated by hand on every other field.
        ''' </summary>
        Public Property N4_A() As Decimal
            Get
                ' The column object passed to the indexer and the one whose ColumnName is passed
                ' must be the same column; if a copied line mixed two columns, GetFieldDec would
                ' receive one column's value labelled with another column's name.
                Return GetFieldDec(Me(dt760_166.N4_AColumn), dt760_166.N4_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter takes a Decimal, so a caller can't assign DBNull through this
                ' property; any null handling on write belongs to SetField, not to this accessor.
                SetField(Me(dt760_166.N4_AColumn), value, dt760_166.N4_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.N4_A(True) = 5D does not
        ''' compile; VB picks this overload only when a Boolean argument is supplied.
        ''' </summary>
        Public ReadOnly Property N4_A(ByVal bolNegative As System.Boolean) As Decimal
            Get
                ' Reading with bolNegative = True and with False hits the same stored value in
                ' N4_AColumn; only the conversion step in GetFieldDec can make the two results
                ' differ.
                Return GetFieldDec(Me(dt760_166.N4_AColumn), dt760_166.N4_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4_Minimo and N4_Massimo are independent columns; nothing in these accessors checks that
        ''' the minimum is not above the maximum or that Da and A are ordered.
        ''' </summary>
        Public Property N4_Minimo() As Decimal
            Get
                ' With Option Strict Off the indexer's Object result is passed as is, and
                ' GetFieldDec decides how a stored value of another type or DBNull becomes a
                ' Decimal.
                Return GetFieldDec(Me(dt760_166.N4_MinimoColumn), dt760_166.N4_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The current column value is read by the indexer before SetField runs, so
                ' SetField sees both the old and the new value for N4_MinimoColumn in a single
                ' call.
                SetField(Me(dt760_166.N4_MinimoColumn), value, dt760_166.N4_MinimoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other read-only overloads, this getter has no side effects in the row itself;
        ''' it only forwards the indexed value, the column name and the flag.
        ''' </summary>
        Public ReadOnly Property N4_Minimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_MinimoColumn), dt760_166.N4_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4_Massimo keeps the same read-write plus read-only pairing, which lets callers choose
        ''' the flag per read without changing what is stored.
        ''' </summary>
        Public Property N4_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_MassimoColumn), dt760_166.N4_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes to N4_Massimo go only to N4_MassimoColumn; no other column of the row is
                ' touched by this setter.
                SetField(Me(dt760_166.N4_MassimoColumn), value, dt760_166.N4_MassimoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives the same call as the parameterless N4_Massimo getter, so that
        ''' getter could be replaced by this overload with False without changing results.
        ''' </summary>
        Public ReadOnly Property N4_Massimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_MassimoColumn), dt760_166.N4_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4_Perc is stored as a Decimal like the amounts; these accessors apply no scaling, so
        ''' any percentage interpretation is left to GetFieldDec or to callers.
        ''' </summary>
        Public Property N4_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_PercColumn), dt760_166.N4_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' For example, row.N4_Perc = 12.5D forwards 12.5 to SetField with the name of
                ' N4_PercColumn, and a later row.N4_Perc reads that same column back through
                ' GetFieldDec.
                SetField(Me(dt760_166.N4_PercColumn), value, dt760_166.N4_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the N4 bracket; the N5 and N6 blocks below repeat this five-field
        ''' layout of Da, A, Minimo, Massimo and Perc.
        ''' </summary>
        Public ReadOnly Property N4_Perc(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_PercColumn), dt760_166.N4_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N5 bracket repeats the N4 accessors column for column. Each pair reads and writes
        ''' only bridator own column, so a value set on one bracket never shows up in another.
        ''' </summary>
        Public Property N5_Da() As Decimal
            Get
                ' The N5 getters use N5_* columns exclusively; renaming or dropping one of these
                ' columns on the table breaks the matching pair of accessors here.
                Return GetFieldDec(Me(dt760_166.N5_DaColumn), dt760_166.N5_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' As with N4, the only write path for N5_Da is this setter; the flagged overload
                ' below cannot store anything.
                SetField(Me(dt760_166.N5_DaColumn), value, dt760_166.N5_DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag behaviour as N4_Da(bolNegative): the Boolean reaches GetFieldDec unchanged and
        ''' affects only the returned value.
        ''' </summary>
        Public ReadOnly Property N5_Da(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_DaColumn), dt760_166.N5_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_A() As Decimal
            Get
                ' The column reference is resolved on each read, so the getter always returns
                ' whatever N5_AColumn holds at that moment, including values set by other code on
                ' the same row.
                Return GetFieldDec(Me(dt760_166.N5_AColumn), dt760_166.N5_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N5_AColumn), value, dt760_166.N5_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload and the N5_A property above share a name and are told apart only
        ''' by their parameter lists.
        ''' </summary>
        Public ReadOnly Property N5_A(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_AColumn), dt760_166.N5_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_Minimo() As Decimal
            Get
                ' N5_Minimo has no link to N4_Massimo or N6_Da in this code; any rule that
                ' brackets must not overlap is not enforced by these accessors.
                Return GetFieldDec(Me(dt760_166.N5_MinimoColumn), dt760_166.N5_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N5_MinimoColumn), value, dt760_166.N5_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Minimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_MinimoColumn), dt760_166.N5_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N5_Massimo mirrors N4_Massimo; the only difference in either getter or setter is the
        ''' column referenced.
        ''' </summary>
        Public Property N5_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_MassimoColumn), dt760_166.N5_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N5_MassimoColumn), value, dt760_166.N5_MassimoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns the N5_MassimoColumn value as converted by GetFieldDec with the caller's flag.
        ''' </summary>
        Public ReadOnly Property N5_Massimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_MassimoColumn), dt760_166.N5_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_Perc() As Decimal
            Get
                ' Reads N5_PercColumn through the same path as every other field, so no special
                ' rounding is applied at this level.
                Return GetFieldDec(Me(dt760_166.N5_PercColumn), dt760_166.N5_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N5_PercColumn), value, dt760_166.N5_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Closes the N5 bracket; its five flagged readers match the five read-write properties one
        ''' to one.
        ''' </summary>
        Public ReadOnly Property N5_Perc(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_PercColumn), dt760_166.N5_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N6 bracket follows the same layout as N4 and N5. A field added to one bracket needs
        ''' both overloads and a matching column on _760_166DataTable to stay in step with the
        ''' others.
        ''' </summary>
        Public Property N6_Da() As Decimal
            Get
                ' The N6 getters read only N6_* columns, keeping the third bracket separate from
                ' N4 and N5.
                Return GetFieldDec(Me(dt760_166.N6_DaColumn), dt760_166.N6_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writing N6_Da leaves N4_Da and N5_Da untouched, since each setter names its own
                ' column.
                SetField(Me(dt760_166.N6_DaColumn), value, dt760_166.N6_DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag-taking reader for N6_Da; writes still go through the N6_Da property without
        ''' parameters.
        ''' </summary>
        Public ReadOnly Property N6_Da(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_DaColumn), dt760_166.N6_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_A() As Decimal
            Get
                ' Reads N6_AColumn with the flag fixed to False, which is the default form callers
                ' get when they omit the argument.
                Return GetFieldDec(Me(dt760_166.N6_AColumn), dt760_166.N6_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N6_AColumn), value, dt760_166.N6_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_A(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_AColumn), dt760_166.N6_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_Minimo follows the same pair-of-accessors shape as the minimum fields of the other
        ''' brackets.
        ''' </summary>
        Public Property N6_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_MinimoColumn), dt760_166.N6_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N6_MinimoColumn), value, dt760_166.N6_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Minimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_MinimoColumn), dt760_166.N6_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_Massimo maps to N6_MassimoColumn for both reading and writing, with no cross-check
        ''' against N6_Minimo.
        ''' </summary>
        Public Property N6_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_MassimoColumn), dt760_166.N6_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N6_MassimoColumn), value, dt760_166.N6_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Massimo(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_MassimoColumn), dt760_166.N6_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last field of the N6 bracket; adding a sixth field would need both overloads here and a
        ''' column on the table.
        ''' </summary>
        Public Property N6_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N6_PercColumn), dt760_166.N6_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.N6_PercColumn), value, dt760_166.N6_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Perc(ByVal bolNegative As System.Boolean) As Decimal
            Get
                ' The flagged read for N6_Perc forwards bolNegative exactly as the other brackets
                ' do.
                Return GetFieldDec(Me(dt760_166.N6_PercColumn), dt760_166.N6_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S_ fields are the four amounts outside the brackets. They use the same pair of
        ''' accessors: a read-write form and a read-only form taking bolNegative.
        ''' </summary>
        Public Property S_IC() As Decimal
            Get
                ' S_IC reads its own column with the flag fixed to False, the same call made by
                ' every parameterless getter.
                Return GetFieldDec(Me(dt760_166.S_ICColumn), dt760_166.S_ICColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter stores through SetField with S_ICColumn's name, so it shares whatever
                ' validation or change tracking SetField applies to the bracket fields.
                SetField(Me(dt760_166.S_ICColumn), value, dt760_166.S_ICColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged form for S_IC; it cannot be assigned.
        ''' </summary>
        Public ReadOnly Property S_IC(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_ICColumn), dt760_166.S_ICColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_RF uses the same read and write calls with S_RFColumn substituted.
        ''' </summary>
        Public Property S_RF() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RFColumn), dt760_166.S_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.S_RFColumn), value, dt760_166.S_RFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag through to GetFieldDec for S_RFColumn.
        ''' </summary>
        Public ReadOnly Property S_RF(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_RFColumn), dt760_166.S_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_TR, like the other S_ fields, has no dependency on the N4 to N6 brackets in this
        ''' class.
        ''' </summary>
        Public Property S_TR() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_TRColumn), dt760_166.S_TRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.S_TRColumn), value, dt760_166.S_TRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_TR(ByVal bolNegative As System.Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_TRColumn), dt760_166.S_TRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S_OP is the last field of the row; its accessors complete the set of read-write and
        ''' read-only pairs.
        ''' </summary>
        Public Property S_OP() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.S_OPColumn), dt760_166.S_OPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes only to S_OPColumn, passing the old value, the new value and the column
                ' name to SetField.
                SetField(Me(dt760_166.S_OPColumn), value, dt760_166.S_OPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_OP(ByVal bolNegative As System.Boolean) As Decimal
            Get
                ' Last flagged reader; like the rest, it returns what GetFieldDec makes of
                ' S_OPColumn's stored value for the given flag.
                Return GetFieldDec(Me(dt760_166.S_OPColumn), dt760_166.S_OPColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
