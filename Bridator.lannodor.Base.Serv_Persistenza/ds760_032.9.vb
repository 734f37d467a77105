' Typed row accessors for the `dt760_032` table give each of its amount columns an `Int64` view
' inside the partial dataset `ds760_032`. Most columns have a pair of properties. One is a
' read/write property that reads with a fixed `False` flag and writes through `SetField`. The
' other is a read-only overload that forwards a caller-chosen `bolNegative` flag to
' `GetFieldlong`. Every access finds the cell through a `DataColumn` member of `dt760_032` and
' passes that column's `ColumnName` along with it, leaving conversion to those helpers. The
' accessors keep no state of their own, so they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region " Classe modale "

        ''' <summary>
        ''' The parameterless form is what a plain read such as `row.Q12S_ImpDebito` resolves to,
        ''' and it returns the same as `row.Q12S_ImpDebito(False)`. The `False` literal is repeated
        ''' in every parameterless getter, so each column's default flag is set on its own line and
        ''' not in one shared place.
        ''' </summary>
        Public Property Q12S_ImpDebito() As Int64
            Get
                ' The cell is fetched by bridator DataColumn, and the column name is passed separately.
                ' GetFieldlong therefore receives both the raw cell value and the name of the
                ' column it came from.
                Return GetFieldlong(Me(dt760_032.Q12S_ImpDebitoColumn), dt760_032.Q12S_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter passes the cell's current content, `Me(column)`, as the first
                ' argument, followed by the new value and the column name. The cell is found by
                ' the `DataColumn` object, not by name, so the name string only reaches `SetField`
                ' as extra information.
                SetField(Me(dt760_032.Q12S_ImpDebitoColumn), value, dt760_032.Q12S_ImpDebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells the two `Q12S_ImpDebito` properties apart by their parameter lists.
        ''' `row.Q12S_ImpDebito(True)` picks this form, and `row.Q12S_ImpDebito` picks the one
        ''' above. This form is `ReadOnly`, so an assignment can only target the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property Q12S_ImpDebito(ByVal bolNegative As Boolean) As Int64
            Get
                ' The only difference from the default getter is the third argument. For example,
                ' `Q12S_ImpDebito(False)` and `Q12S_ImpDebito` make identical `GetFieldlong`
                ' calls.
                Return GetFieldlong(Me(dt760_032.Q12S_ImpDebitoColumn), dt760_032.Q12S_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Q12S group in this class has two columns, `ImpDebito` and `CredTra`. The Q13S, Q14S
        ''' and Q17AS groups each have five columns.
        ''' </summary>
        Public Property Q12S_CredTra() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_CredTraColumn), dt760_032.Q12S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q12S_CredTraColumn), value, dt760_032.Q12S_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag given by the caller reaches `GetFieldlong` unchanged; this property does no
        ''' sign handling of its own.
        ''' </summary>
        Public ReadOnly Property Q12S_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_CredTraColumn), dt760_032.Q12S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Q13S group has `Deb`, `Rimb`, `Comp`, `Ecc` and `CredTra`, each backed by its own
        ''' column of `dt760_032`. Q14S and Q17AS repeat the same five suffixes on separate columns,
        ''' so assigning `Q13S_Deb` leaves `Q14S_Deb` and `Q17AS_Deb` as they were.
        ''' </summary>
        Public Property Q13S_Deb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_DebColumn), dt760_032.Q13S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q13S_DebColumn), value, dt760_032.Q13S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q13S_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_DebColumn), dt760_032.Q13S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Every property in this class follows the same getter, setter and overload shape and
        ''' differs only in which column member of `dt760_032` it names. When copying a block, all
        ''' column references inside it must be changed together, or reads and writes will hit
        ''' different cells.
        ''' </summary>
        Public Property Q13S_Rimb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_RimbColumn), dt760_032.Q13S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q13S_RimbColumn), value, dt760_032.Q13S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q13S_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_RimbColumn), dt760_032.Q13S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q13S_Comp() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_CompColumn), dt760_032.Q13S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q13S_CompColumn), value, dt760_032.Q13S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q13S_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_CompColumn), dt760_032.Q13S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Like every property in this class, it is typed `Int64` regardless of how the underlying
        ''' column stores its data. Any conversion between the two is left to `GetFieldlong` and
        ''' `SetField`.
        ''' </summary>
        Public Property Q13S_Ecc() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_EccColumn), dt760_032.Q13S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q13S_EccColumn), value, dt760_032.Q13S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q13S_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_EccColumn), dt760_032.Q13S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' `Q13S_CredTra` is a separate column from `Q12S_CredTra` and `Q14S_CredTra`, even though
        ''' they share the suffix. Moving a value from one group to another needs an explicit read
        ''' from one property and a write to the other.
        ''' </summary>
        Public Property Q13S_CredTra() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_CredTraColumn), dt760_032.Q13S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q13S_CredTraColumn), value, dt760_032.Q13S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q13S_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q13S_CredTraColumn), dt760_032.Q13S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Q14S group mirrors Q13S one for one. Adding a column means adding both the
        ''' read/write property and its flagged overload, plus the matching `...Column` member on
        ''' `dt760_032`, because every accessor reaches its cell only through that member.
        ''' </summary>
        Public Property Q14S_Deb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_DebColumn), dt760_032.Q14S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q14S_DebColumn), value, dt760_032.Q14S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q14S_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_DebColumn), dt760_032.Q14S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q14S_Rimb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_RimbColumn), dt760_032.Q14S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q14S_RimbColumn), value, dt760_032.Q14S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q14S_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_RimbColumn), dt760_032.Q14S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The setter takes the `value` as given. Any check on range or sign of the stored amount
        ''' is not done here and rests with `SetField`.
        ''' </summary>
        Public Property Q14S_Comp() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_CompColumn), dt760_032.Q14S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q14S_CompColumn), value, dt760_032.Q14S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q14S_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_CompColumn), dt760_032.Q14S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q14S_Ecc() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_EccColumn), dt760_032.Q14S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q14S_EccColumn), value, dt760_032.Q14S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q14S_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_EccColumn), dt760_032.Q14S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' `Q14S_CredTra` closes the Q14S group.
        ''' </summary>
        Public Property Q14S_CredTra() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_CredTraColumn), dt760_032.Q14S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q14S_CredTraColumn), value, dt760_032.Q14S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q14S_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q14S_CredTraColumn), dt760_032.Q14S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Q17 amounts are split into an AS group and a BS group. Each group has bridator own
        ''' columns, so a value set in one group is not visible through the other.
        ''' </summary>
        Public Property Q17AS_Deb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_DebColumn), dt760_032.Q17AS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17AS_DebColumn), value, dt760_032.Q17AS_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The `bolNegative` overloads return their value but never write. A caller that reads with
        ''' `True`, adjusts the result and wants it stored must assign it through the parameterless
        ''' `Q17AS_Deb`.
        ''' </summary>
        Public ReadOnly Property Q17AS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_DebColumn), dt760_032.Q17AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q17AS_Rimb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_RimbColumn), dt760_032.Q17AS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17AS_RimbColumn), value, dt760_032.Q17AS_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q17AS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_RimbColumn), dt760_032.Q17AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q17AS_Comp() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_CompColumn), dt760_032.Q17AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17AS_CompColumn), value, dt760_032.Q17AS_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q17AS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_CompColumn), dt760_032.Q17AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q17AS_Ecc() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_EccColumn), dt760_032.Q17AS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17AS_EccColumn), value, dt760_032.Q17AS_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q17AS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_EccColumn), dt760_032.Q17AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' `Q17AS_CredTra` is the last of the five AS columns. The BS group below repeats only
        ''' `Deb` and `Rimb`.
        ''' </summary>
        Public Property Q17AS_CredTra() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_CredTraColumn), dt760_032.Q17AS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17AS_CredTraColumn), value, dt760_032.Q17AS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q17AS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17AS_CredTraColumn), dt760_032.Q17AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The Q17BS group here has `Deb` and `Rimb`, backed by `Q17BS_DebColumn` and
        ''' `Q17BS_RimbColumn`, which are separate from the `Q17AS_*Column` members.
        ''' </summary>
        Public Property Q17BS_Deb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17BS_DebColumn), dt760_032.Q17BS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_032.Q17BS_DebColumn), value, dt760_032.Q17BS_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q17BS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17BS_DebColumn), dt760_032.Q17BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Reads of `Q17BS_Rimb` in this class always pass `False` as the flag. Unlike `Q17BS_Deb`
        ''' and every other column above, it has no `bolNegative` overload here.
        ''' </summary>
        Public Property Q17BS_Rimb() As Int64
            Get
                Return GetFieldlong(Me(dt760_032.Q17BS_RimbColumn), dt760_032.Q17BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' This setter follows the same pattern as the others and writes only the
                ' `Q17BS_RimbColumn` cell of this row.
                SetField(Me(dt760_032.Q17BS_RimbColumn), value, dt760_032.Q17BS_RimbColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class 'END CLASS DEFINITION _760_032Row
End Class 'END CLASS DEFINITION ds760_032
