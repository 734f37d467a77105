Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Situazione is the only Short field here and the only one read without a sign flag. It
        ''' has no Boolean overload, so code that reads the amount properties with a bolNegative
        ''' argument cannot include it.
        ''' </summary>
        Public Property F68_Situazione() As Short
            Get
                ' The column is passed twice, once as bridator current value and once by name, so both
                ' must come from the same column object. Mixing two columns would read one field
                ' and report the other's name.
                Return GetFieldShort(Me.Item(dt760_355.F68_SituazioneColumn), dt760_355.F68_SituazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives three arguments in a fixed order: the field's present content
                ' from Me.Item, then the new Value, then the column name. Putting Value first
                ' would pass the new value where the current content is expected. Value stays a
                ' Short all the way, so nothing is widened to Long on this path.
                SetField(Me.Item(dt760_355.F68_SituazioneColumn), Value, dt760_355.F68_SituazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount has the same pair: a read/write property with no argument and a read-only
        ''' overload taking bolNegative. Writing goes only through the form with no argument. Bridator
        ''' getter is the overload called with False, so F68_AV_CreFondC1 and
        ''' F68_AV_CreFondC1(False) always return the same value.
        ''' </summary>
        Public Overloads Property F68_AV_CreFondC1() As Long
            Get
                ' The literal False keeps this read independent of caller or row state. Whatever
                ' the flag changes inside GetFieldlong, the form with no argument never asks for
                ' it, and a caller wanting the other behaviour has to use the overload that takes
                ' the flag.
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreFondC1Column), dt760_355.F68_AV_CreFondC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField as it is; any range or type check against the
                ' column's declared type happens there, not here.
                SetField(Me.Item(dt760_355.F68_AV_CreFondC1Column), Value, dt760_355.F68_AV_CreFondC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' bolNegative is forwarded unchanged to GetFieldlong. This property adds no sign logic of
        ''' bridator own, so what True does depends wholly on that helper.
        ''' </summary>
        Public Overloads ReadOnly Property F68_AV_CreFondC1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item is evaluated on every call, so each read fetches the column's content
                ' from the row again; the property keeps nothing between calls.
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreFondC1Column), dt760_355.F68_AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount pair names its column six times: twice in the getter, twice in the setter
        ''' and twice in the flag overload. When a pair is copied for a new column, all six must
        ''' change together, or one member will read or write a different field than its name says.
        ''' </summary>
        Public Overloads Property F68_AV_CreEsteroC1() As Long
            Get
                ' Overloads are chosen by argument count. Both row.F68_AV_CreEsteroC1 and
                ' row.F68_AV_CreEsteroC1() bind to this property, while
                ' row.F68_AV_CreEsteroC1(True) binds to the ReadOnly one below.
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreEsteroC1Column), dt760_355.F68_AV_CreEsteroC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no sign flag and stores Value as passed. A value read with
                ' bolNegative True and written back here is stored as that returned value, not as
                ' the original field value.
                SetField(Me.Item(dt760_355.F68_AV_CreEsteroC1Column), Value, dt760_355.F68_AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_CreEsteroC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreEsteroC1Column), dt760_355.F68_AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F68_AV_CreAltriC1() As Long
            Get
                ' Option Strict Off at the head of the file means the compiler does not flag
                ' implicit narrowing in these calls. If the value GetFieldlong hands back is wider
                ' than Long, it is converted at run time and can throw there instead of failing
                ' the build.
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreAltriC1Column), dt760_355.F68_AV_CreAltriC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so an Integer argument widens without loss, while a Decimal
                ' or Double is narrowed at run time. 5000000000D fits and is stored as 5000000000,
                ' and 2.5 rounds to the even whole number 2. 1E19D exceeds the Long maximum of
                ' 9223372036854775807 and raises an OverflowException before SetField is reached.
                SetField(Me.Item(dt760_355.F68_AV_CreAltriC1Column), Value, dt760_355.F68_AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_CreAltriC1Column), dt760_355.F68_AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F68_AV_RitC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_RitC1Column), dt760_355.F68_AV_RitC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F68_AV_RitC1Column), Value, dt760_355.F68_AV_RitC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is an ordinary ByVal Boolean, so a caller can pass a variable computed at run
        ''' time. Each call reads the field again rather than reusing a result obtained with the
        ''' opposite flag.
        ''' </summary>
        Public Overloads ReadOnly Property F68_AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_RitC1Column), dt760_355.F68_AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F68_AV_EccTrasC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_EccTrasC1Column), dt760_355.F68_AV_EccTrasC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This property makes no zero or sign check on Value, so zero and negative amounts
                ' such as -150 reach SetField exactly as given.
                SetField(Me.Item(dt760_355.F68_AV_EccTrasC1Column), Value, dt760_355.F68_AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_EccTrasC1Column), dt760_355.F68_AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F68_AV_AccTrasC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_AccTrasC1Column), dt760_355.F68_AV_AccTrasC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F68_AV_AccTrasC1Column), Value, dt760_355.F68_AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_AccTrasC1Column), dt760_355.F68_AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F68_AV_ImpEstereC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_ImpEstereC1Column), dt760_355.F68_AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F68_AV_ImpEstereC1Column), Value, dt760_355.F68_AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_ImpEstereC1Column), dt760_355.F68_AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name argument is read from ColumnName on each call rather than fixed as a literal.
        ''' If that column's ColumnName is changed at run time, GetFieldlong receives the new name.
        ''' </summary>
        Public Overloads Property F68_AV_ImpSostC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_ImpSostC1Column), dt760_355.F68_AV_ImpSostC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F68_AV_ImpSostC1Column), Value, dt760_355.F68_AV_ImpSostC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F68_AV_ImpSostC1(ByVal bolNegative As Boolean) As Long
            Get
                ' This property assigns nothing itself; it only returns what GetFieldlong gives.
                ' Calling the flag overload several times makes no change to the row here.
                Return GetFieldlong(Me.Item(dt760_355.F68_AV_ImpSostC1Column), dt760_355.F68_AV_ImpSostC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the names move from the F68 group to F70 through F73 and then to bare F96
        ''' through F98, but the accessor pattern does not change. A new amount column needs both
        ''' members, each declared with Overloads, since Visual Basic requires that keyword on all
        ''' overloads of a name once one uses it.
        ''' </summary>
        Public Overloads Property F70_ProventiC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F70_ProventiC1Column), dt760_355.F70_ProventiC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F70_ProventiC1Column), Value, dt760_355.F70_ProventiC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F70_ProventiC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F70_ProventiC1Column), dt760_355.F70_ProventiC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F70_ProventiC1 and F70_ProventiC2 are backed by two distinct columns. Setting one leaves
        ''' the other's content unchanged, and no property in this class updates one amount when
        ''' another is set.
        ''' </summary>
        Public Overloads Property F70_ProventiC2() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F70_ProventiC2Column), dt760_355.F70_ProventiC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F70_ProventiC2Column), Value, dt760_355.F70_ProventiC2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F70_ProventiC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F70_ProventiC2Column), dt760_355.F70_ProventiC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Although its name has no C1 or C2 suffix, this pair is built exactly like the others,
        ''' with the same six column references.
        ''' </summary>
        Public Overloads Property F71_PlusvPatr() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F71_PlusvPatrColumn), dt760_355.F71_PlusvPatrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F71_PlusvPatrColumn), Value, dt760_355.F71_PlusvPatrColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F71_PlusvPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F71_PlusvPatrColumn), dt760_355.F71_PlusvPatrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only a C2 member exists for F72 here. Each pair stands alone, so nothing in this class
        ''' requires a C1 member before a C2 one.
        ''' </summary>
        Public Overloads Property F72_PerdScomC2() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F72_PerdScomC2Column), dt760_355.F72_PerdScomC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F72_PerdScomC2Column), Value, dt760_355.F72_PerdScomC2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F72_PerdScomC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F72_PerdScomC2Column), dt760_355.F72_PerdScomC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F73_ReddImpC1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F73_ReddImpC1Column), dt760_355.F73_ReddImpC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F73_ReddImpC1Column), Value, dt760_355.F73_ReddImpC1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F73_ReddImpC1(ByVal bolNegative As Boolean) As Long
            Get
                ' A read with True and a read with no argument on the same row both fetch the same
                ' stored field. Any difference between the two results comes from GetFieldlong's
                ' handling of the flag, not from a change to the row.
                Return GetFieldlong(Me.Item(dt760_355.F73_ReddImpC1Column), dt760_355.F73_ReddImpC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F73_ReddImpC2() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F73_ReddImpC2Column), dt760_355.F73_ReddImpC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F73_ReddImpC2Column), Value, dt760_355.F73_ReddImpC2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F73_ReddImpC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F73_ReddImpC2Column), dt760_355.F73_ReddImpC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F96 and F97 are reached like the named amounts. row.F96 reads with the flag False, and
        ''' row.F96(True) passes True through to GetFieldlong.
        ''' </summary>
        Public Overloads Property F96() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F96Column), dt760_355.F96Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F96Column), Value, dt760_355.F96Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F96(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F96Column), dt760_355.F96Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F97() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F97Column), dt760_355.F97Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F97Column), Value, dt760_355.F97Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F97(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F97Column), dt760_355.F97Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The lowercase c in F98_c1 and F98_c2 does not matter to callers. Visual Basic ignores
        ''' case in identifiers, so row.F98_C1 compiles and binds to this property, and adding a
        ''' separate F98_C1 member would be a duplicate declaration.
        ''' </summary>
        Public Overloads Property F98_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F98_c1Column), dt760_355.F98_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F98_c1Column), Value, dt760_355.F98_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F98_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F98_c1Column), dt760_355.F98_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property F98_c2() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_355.F98_c2Column), dt760_355.F98_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_355.F98_c2Column), Value, dt760_355.F98_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F98_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Like each flag overload above, this one passes the same column object to both
                ' arguments and hands bolNegative on unchanged. A change to the flag's handling
                ' inside GetFieldlong therefore reaches all the amount fields at once.
                Return GetFieldlong(Me.Item(dt760_355.F98_c2Column), dt760_355.F98_c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
