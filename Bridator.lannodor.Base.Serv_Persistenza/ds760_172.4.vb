Partial Public Class ds760_172
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_172Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has only the sign-aware reader in this class. There is no parameterless form
        ''' and no setter here, so callers must always pass bolNegative.
        ''' </summary>
        Public ReadOnly Property GC22Ace(ByVal bolNegative As Boolean) As Int64
            Get
                ' The raw cell comes from the row's default indexer and is passed, with its column
                ' name, straight to GetFieldlong. This getter does no conversion of its own, so
                ' the Int64 it returns depends only on that helper and on the flag the caller
                ' gives.
                Return GetFieldlong(Me(dt760_172.GC22AceColumn), dt760_172.GC22AceColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each monetary total follows this pattern: a read/write property whose getter passes
        ''' False for bolNegative, plus a read-only overload that takes the flag. Reading the plain
        ''' property equals calling the overload with False, so changing the default in one place
        ''' without the other makes the two forms disagree.
        ''' </summary>
        Public Property GC22StartUp() As Int64
            Get
                ' The column object and the ColumnName passed with it must come from the same
                ' column. Mixing them when copying a block would read or write one column while
                ' naming a different one to the base helper.
                Return GetFieldlong(Me(dt760_172.GC22StartUpColumn), dt760_172.GC22StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Setters have no bolNegative form; sign handling is offered only on reads.
                SetField(Me(dt760_172.GC22StartUpColumn), Value, dt760_172.GC22StartUpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks the overload by argument count: GC22StartUp reaches the read/write property
        ''' above, while GC22StartUp(True) or GC22StartUp(False) reaches this read-only one.
        ''' </summary>
        Public ReadOnly Property GC22StartUp(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed on unchanged. GC22StartUp(False) therefore sends the
                ' same three arguments as the parameterless getter, and both return the same value
                ' for the same row state.
                Return GetFieldlong(Me(dt760_172.GC22StartUpColumn), dt760_172.GC22StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GC22PlusDet repeats the pair of a read/write property and a read-only overload. Nothing
        ''' here checks that a column and its name agree, so every accessor in the pair must keep
        ''' pointing at GC22PlusDetColumn.
        ''' </summary>
        Public Property GC22PlusDet() As Int64
            Get
                ' The fixed False makes this read equal to GC22PlusDet(False). The plain property
                ' never varies, so a caller who needs the True behaviour must use the overload.
                Return GetFieldlong(Me(dt760_172.GC22PlusDetColumn), dt760_172.GC22PlusDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' With Option Strict Off, an assigned Double is converted to Int64 before SetField
                ' sees it, rounding half to even: 2.5 is stored as 2 and 3.5 as 4. A value outside
                ' the Int64 range raises OverflowException at that conversion instead.
                SetField(Me(dt760_172.GC22PlusDetColumn), Value, dt760_172.GC22PlusDetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload has no setter. Writes go only through the parameterless GC22PlusDet, so
        ''' code such as GC22PlusDet(True) = x fails to compile because the property is ReadOnly.
        ''' </summary>
        Public ReadOnly Property GC22PlusDet(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC22PlusDetColumn), dt760_172.GC22PlusDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotImpCed_V shares the V suffix with NumMod_V and NumSez_V, but the three are not
        ''' declared together: NumSez_V is declared much further down, so look members up by name
        ''' rather than by position.
        ''' </summary>
        Public Property TotImpCed_V() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotImpCed_VColumn), dt760_172.TotImpCed_VColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes go through the base SetField rather than assigning Me(column) directly,
                ' so whatever that helper does on a write applies alike to every column in this
                ' class.
                SetField(Me(dt760_172.TotImpCed_VColumn), Value, dt760_172.TotImpCed_VColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpCed_V(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotImpCed_VColumn), dt760_172.TotImpCed_VColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Counts are Int16 and read through GetFieldShort, which takes no sign flag, so they have
        ''' no bolNegative overload. Their range is -32,768 to 32,767. Assigning a larger Integer
        ''' such as 40000 fails at the conversion to Int16 before SetField runs: an
        ''' OverflowException at run time, or a compile error under Option Strict On.
        ''' </summary>
        Public Property NumMod_V() As Int16
            Get
                ' Unlike the Int64 getters, this call has no third argument, because GetFieldShort
                ' accepts only the cell and its name.
                Return GetFieldShort(Me(dt760_172.NumMod_VColumn), dt760_172.NumMod_VColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The value is already an Int16 when it gets here, so out-of-range input has
                ' failed earlier, in the caller's conversion. For example, 32767S + 1 is computed
                ' as the Integer 32768, which then fails on assignment.
                SetField(Me(dt760_172.NumMod_VColumn), Value, dt760_172.NumMod_VColumn.ColumnName)
            End Set
        End Property
        Public Property TotRedEst_VI() As Int64
            Get
                ' TotRedEst_VI follows the same Int64 pattern. The plain getter is fixed to False,
                ' and only the overload lets the caller choose the flag.
                Return GetFieldlong(Me(dt760_172.TotRedEst_VIColumn), dt760_172.TotRedEst_VIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.TotRedEst_VIColumn), Value, dt760_172.TotRedEst_VIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedEst_VI(ByVal bolNegative As Boolean) As Int64
            Get
                ' The only difference from the plain getter is the caller-supplied flag. Both read
                ' the same column through the same helper.
                Return GetFieldlong(Me(dt760_172.TotRedEst_VIColumn), dt760_172.TotRedEst_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotImpEst_VI() As Int64
            Get
                ' Same shape as the other totals. The getter hard-codes False so that the property
                ' form and TotImpEst_VI(False) stay identical.
                Return GetFieldlong(Me(dt760_172.TotImpEst_VIColumn), dt760_172.TotImpEst_VIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.TotImpEst_VIColumn), Value, dt760_172.TotImpEst_VIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpEst_VI(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotImpEst_VIColumn), dt760_172.TotImpEst_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumSez_VI and NumMod_VI share the VI suffix with the two totals above, but they are
        ''' separate Int16 columns. No property here computes or cross-checks one value from
        ''' another, so setting one leaves the rest unchanged.
        ''' </summary>
        Public Property NumSez_VI() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumSez_VIColumn), dt760_172.NumSez_VIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumSez_VIColumn), Value, dt760_172.NumSez_VIColumn.ColumnName)
            End Set
        End Property
        Public Property NumMod_VI() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumMod_VIColumn), dt760_172.NumMod_VIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumMod_VIColumn), Value, dt760_172.NumMod_VIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The VII block repeats the VI layout: two Int64 totals, each with a sign-aware overload,
        ''' followed by two Int16 counts.
        ''' </summary>
        Public Property TotNaz_VII() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotNaz_VIIColumn), dt760_172.TotNaz_VIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.TotNaz_VIIColumn), Value, dt760_172.TotNaz_VIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotNaz_VII(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded as given. TotNaz_VII(False) and TotNaz_VII read the same
                ' way.
                Return GetFieldlong(Me(dt760_172.TotNaz_VIIColumn), dt760_172.TotNaz_VIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotEst_VII() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotEst_VIIColumn), dt760_172.TotEst_VIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.TotEst_VIIColumn), Value, dt760_172.TotEst_VIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotEst_VII(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotEst_VIIColumn), dt760_172.TotEst_VIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like the other counts, NumSez_VII has a single read/write form with no overload, since
        ''' GetFieldShort takes no sign flag.
        ''' </summary>
        Public Property NumSez_VII() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumSez_VIIColumn), dt760_172.NumSez_VIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumSez_VIIColumn), Value, dt760_172.NumSez_VIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumMod_VII() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumMod_VIIColumn), dt760_172.NumMod_VIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumMod_VIIColumn), Value, dt760_172.NumMod_VIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Int64 property pair names its column six times: twice in the getter, twice in the
        ''' setter and twice in the overload. When a block like GC35c1 is copied to create GC35c2,
        ''' all six references must be changed together.
        ''' </summary>
        Public Property GC35c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC35c1Column), dt760_172.GC35c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC35c1Column), Value, dt760_172.GC35c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC35c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Forwards the caller's flag unchanged for GC35c1, like the other overloads.
                Return GetFieldlong(Me(dt760_172.GC35c1Column), dt760_172.GC35c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GC35c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC35c2Column), dt760_172.GC35c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC35c2Column), Value, dt760_172.GC35c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC35c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC35c2Column), dt760_172.GC35c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GC36c1 and GC36c2 repeat the c1/c2 arrangement of the GC35 pair. Each is an independent
        ''' column with its own getter, setter and overload.
        ''' </summary>
        Public Property GC36c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC36c1Column), dt760_172.GC36c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC36c1Column), Value, dt760_172.GC36c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC36c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC36c1Column), dt760_172.GC36c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GC36c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC36c2Column), dt760_172.GC36c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC36c2Column), Value, dt760_172.GC36c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC36c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC36c2Column), dt760_172.GC36c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GC37Civ and GC37Fis are two separate Int64 columns with identical accessors. Neither
        ''' property reads or writes the other.
        ''' </summary>
        Public Property GC37Civ() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC37CivColumn), dt760_172.GC37CivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC37CivColumn), Value, dt760_172.GC37CivColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC37Civ(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same forwarding as every other overload. Any sign handling is done in
                ' GetFieldlong, not here.
                Return GetFieldlong(Me(dt760_172.GC37CivColumn), dt760_172.GC37CivColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GC37Fis() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC37FisColumn), dt760_172.GC37FisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.GC37FisColumn), Value, dt760_172.GC37FisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GC37Fis(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_172.GC37FisColumn), dt760_172.GC37FisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Among the properties declared here, the IX suffix has only this Int16 count and no
        ''' matching total.
        ''' </summary>
        Public Property NumMod_IX() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumMod_IXColumn), dt760_172.NumMod_IXColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumMod_IXColumn), Value, dt760_172.NumMod_IXColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumSez_V is the V-section count declared after the IX one. It uses the same Int16 read
        ''' and write path as the other counts.
        ''' </summary>
        Public Property NumSez_V() As Int16
            Get
                Return GetFieldShort(Me(dt760_172.NumSez_VColumn), dt760_172.NumSez_VColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_172.NumSez_VColumn), Value, dt760_172.NumSez_VColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TotSisma_IV is the only member here with the IV suffix. It follows the standard Int64
        ''' pattern, with the getter fixed to False.
        ''' </summary>
        Public Property TotSisma_IV() As Int64
            Get
                Return GetFieldlong(Me(dt760_172.TotSisma_IVColumn), dt760_172.TotSisma_IVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_172.TotSisma_IVColumn), Value, dt760_172.TotSisma_IVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSisma_IV(ByVal bolNegative As Boolean) As Int64
            Get
                ' The last overload in the class. Like all the others, it differs from its plain
                ' property only by passing bolNegative through instead of False.
                Return GetFieldlong(Me(dt760_172.TotSisma_IVColumn), dt760_172.TotSisma_IVColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
