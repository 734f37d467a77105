Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column has only the sign-aware read. There is no parameterless overload and no
        ''' setter in this class, so it cannot be written through a typed property here.
        ''' </summary>
        Public ReadOnly Property N15Comp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N15Comp_IresColumn), dt760_027.N15Comp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each numeric field follows one pattern. The parameterless property reads with the sign
        ''' flag fixed at False and writes through SetField. The overload taking bolNegative is
        ''' read-only and forwards the caller's flag. A new field needs both overloads bound to the
        ''' same column.
        ''' </summary>
        Public Property N15TerzoSettore_Ires() As Int64
            Get
                ' The fixed False makes this getter equal to the overload called with bolNegative
                ' = False. If one is changed without the other, the two reads of the same column
                ' disagree.
                Return GetFieldlong(Me(dt760_027.N15TerzoSettore_IresColumn), dt760_027.N15TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes go through SetField with the column name instead of assigning the row
                ' indexer directly, so whatever SetField does applies alike to every field in this
                ' row.
                SetField(Me(dt760_027.N15TerzoSettore_IresColumn), value, dt760_027.N15TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB accepts two properties with the same name here because their parameter lists differ.
        ''' Callers pick one only by whether they pass the flag, so the read-only overload cannot
        ''' appear on the left of an assignment.
        ''' </summary>
        Public ReadOnly Property N15TerzoSettore_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N15TerzoSettore_IresColumn), dt760_027.N15TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N15_Ires repeats the paired layout of N15TerzoSettore_Ires on its own column,
        ''' N15_IresColumn; the setter here and the read-only overload below must name that same
        ''' column.
        ''' </summary>
        Public Property N15_Ires() As Int64
            Get
                ' The column object appears twice: once to fetch the cell through the row indexer
                ' and once for its ColumnName. If the two are edited apart, GetFieldlong receives
                ' the value of one column under the name of another.
                Return GetFieldlong(Me(dt760_027.N15_IresColumn), dt760_027.N15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' value is an Int64 handed to SetField together with the current cell and the
                ' column name, so a read that follows the write goes back through GetFieldlong
                ' with the flag False.
                SetField(Me(dt760_027.N15_IresColumn), value, dt760_027.N15_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB resolves N15_Ires(True) or N15_Ires(False) to this member and plain N15_Ires to the
        ''' writable one, so both names must stay bound to N15_IresColumn.
        ''' </summary>
        Public ReadOnly Property N15_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' Only the third argument differs from the parameterless getter above; passing
                ' False here returns the same value.
                Return GetFieldlong(Me(dt760_027.N15_IresColumn), dt760_027.N15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N16_Ires follows the same pair on N16_IresColumn: a writable parameterless property plus
        ''' a flag-taking read-only overload.
        ''' </summary>
        Public Property N16_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N16_IresColumn), dt760_027.N16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' With Option Strict Off, a Double assigned here is converted to Int64 before
                ' SetField runs. A value beyond the Int64 range, such as 1E19, throws
                ' OverflowException at the assignment, and SetField is never called.
                SetField(Me(dt760_027.N16_IresColumn), value, dt760_027.N16_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N16_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag reaches GetFieldlong unchanged; what True changes in the
                ' result is decided there, not in this row class.
                Return GetFieldlong(Me(dt760_027.N16_IresColumn), dt760_027.N16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N17DiCui_Ires and N17_Ires below are separate columns with separate properties. In this
        ''' code, setting one has no effect on the other.
        ''' </summary>
        Public Property N17DiCui_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N17DiCui_IresColumn), dt760_027.N17DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N17DiCui_IresColumn), value, dt760_027.N17DiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17DiCui_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' This has the same shape as the other overloads, bound to N17DiCui_IresColumn.
                Return GetFieldlong(Me(dt760_027.N17DiCui_IresColumn), dt760_027.N17DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N17_Ires keeps the standard pair on N17_IresColumn.
        ''' </summary>
        Public Property N17_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N17_IresColumn), dt760_027.N17_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N17_IresColumn), value, dt760_027.N17_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' With False this matches the N17_Ires getter, because the column, the name and
                ' the flag are all identical.
                Return GetFieldlong(Me(dt760_027.N17_IresColumn), dt760_027.N17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag column is Int16 and is read with GetFieldShort, which takes no sign argument,
        ''' so unlike the fields around it there is no bolNegative overload.
        ''' </summary>
        Public Property N18DiCui_IresFlag() As Int16
            Get
                ' GetFieldShort receives only the cell and the column name, so every read of this
                ' flag goes the same way, with no caller-chosen variant.
                Return GetFieldShort(Me(dt760_027.N18DiCui_IresFlagColumn), dt760_027.N18DiCui_IresFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The setter takes Int16. With Option Strict Off, an Integer or Int64 assigned
                ' here is narrowed at run time, so 40000 throws OverflowException while 0 or 1
                ' pass on to SetField.
                SetField(Me(dt760_027.N18DiCui_IresFlagColumn), value, dt760_027.N18DiCui_IresFlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N18DiCui_Ires sits next to its Int16 flag column, but neither property reads or writes
        ''' the other; any consistency between the two is up to callers.
        ''' </summary>
        Public Property N18DiCui_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N18DiCui_IresColumn), dt760_027.N18DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N18DiCui_IresColumn), value, dt760_027.N18DiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18DiCui_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the flag-taking read for N18DiCui_IresColumn; it has no setter, like
                ' every overload here.
                Return GetFieldlong(Me(dt760_027.N18DiCui_IresColumn), dt760_027.N18DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field is Decimal and is read with GetFieldDec, so fractions are kept. Because
        ''' Option Strict is Off, assigning it to an Int64 field converts silently with banker's
        ''' rounding, e.g. 27.5 becomes 28 and 2.5 becomes 2.
        ''' </summary>
        Public Property N18Ali_Ires() As Decimal
            Get
                ' GetFieldDec takes the same three arguments as GetFieldlong, and this getter also
                ' fixes the flag at False; only the returned type differs.
                Return GetFieldDec(Me(dt760_027.N18Ali_IresColumn), dt760_027.N18Ali_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' An Int64 assigned here widens to Decimal without loss, e.g. 27 is stored as 27.
                ' Rounding arises only when the value travels the other way.
                SetField(Me(dt760_027.N18Ali_IresColumn), value, dt760_027.N18Ali_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18Ali_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload also returns Decimal. Its result with bolNegative = False equals
                ' the N18Ali_Ires getter's result.
                Return GetFieldDec(Me(dt760_027.N18Ali_IresColumn), dt760_027.N18Ali_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N18_Ires is an Int64 pair on its own column, distinct from N18DiCui_Ires and
        ''' N18Ali_Ires.
        ''' </summary>
        Public Property N18_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N18_IresColumn), dt760_027.N18_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N18_IresColumn), value, dt760_027.N18_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded as given.
                Return GetFieldlong(Me(dt760_027.N18_IresColumn), dt760_027.N18_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N19_Ires uses the standard pair on N19_IresColumn.
        ''' </summary>
        Public Property N19_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N19_IresColumn), dt760_027.N19_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N19_IresColumn), value, dt760_027.N19_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N19_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing False gives the N19_Ires getter's value.
                Return GetFieldlong(Me(dt760_027.N19_IresColumn), dt760_027.N19_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike N15Comp_Ires, this column has both the writable parameterless property and the
        ''' flag overload, so it can be assigned through the typed row.
        ''' </summary>
        Public Property N20Comp_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20Comp_IresColumn), dt760_027.N20Comp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20Comp_IresColumn), value, dt760_027.N20Comp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20Comp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded to GetFieldlong for N20Comp_IresColumn.
                Return GetFieldlong(Me(dt760_027.N20Comp_IresColumn), dt760_027.N20Comp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The four N20c properties share one shape. Copying one to add another means renaming all
        ''' six column references in the pair, or reads and writes land on the neighbouring column.
        ''' </summary>
        Public Property N20c2_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c2_IresColumn), dt760_027.N20c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20c2_IresColumn), value, dt760_027.N20c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20c2_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the read-only flag overload for N20c2_IresColumn.
                Return GetFieldlong(Me(dt760_027.N20c2_IresColumn), dt760_027.N20c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N20c3_Ires follows the same pair on N20c3_IresColumn.
        ''' </summary>
        Public Property N20c3_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c3_IresColumn), dt760_027.N20c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20c3_IresColumn), value, dt760_027.N20c3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20c3_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c3_IresColumn), dt760_027.N20c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N20c4_Ires follows the same pair on N20c4_IresColumn.
        ''' </summary>
        Public Property N20c4_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c4_IresColumn), dt760_027.N20c4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20c4_IresColumn), value, dt760_027.N20c4_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20c4_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c4_IresColumn), dt760_027.N20c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N20c5_Ires follows the same pair on N20c5_IresColumn.
        ''' </summary>
        Public Property N20c5_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c5_IresColumn), dt760_027.N20c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20c5_IresColumn), value, dt760_027.N20c5_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20c5_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20c5_IresColumn), dt760_027.N20c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N20_Ires is a separate column from the N20c and N20Comp fields; writing it leaves those
        ''' unchanged.
        ''' </summary>
        Public Property N20_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N20_IresColumn), dt760_027.N20_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_027.N20_IresColumn), value, dt760_027.N20_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N20_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' With False this equals the N20_Ires getter.
                Return GetFieldlong(Me(dt760_027.N20_IresColumn), dt760_027.N20_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N21_Ires keeps the standard Int64 pair.
        ''' </summary>
        Public Property N21_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N21_IresColumn), dt760_027.N21_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField gets the Int64 value, the current cell and the name of N21_IresColumn,
                ' in that order, like every setter in this row.
                SetField(Me(dt760_027.N21_IresColumn), value, dt760_027.N21_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N21_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N21_IresColumn), dt760_027.N21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N22_Ires is the last field in this part of the row class and uses the same pair.
        ''' </summary>
        Public Property N22_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_027.N22_IresColumn), dt760_027.N22_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' An assignment converted from a wider or fractional type is done before this
                ' call, so SetField sees only the resulting Int64.
                SetField(Me(dt760_027.N22_IresColumn), value, dt760_027.N22_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N22_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag goes to GetFieldlong unchanged; code wanting the default read
                ' passes False or uses the parameterless property.
                Return GetFieldlong(Me(dt760_027.N22_IresColumn), dt760_027.N22_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
