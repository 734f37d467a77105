' Adds strongly typed Decimal accessors to the row type of the ds760_166 dataset, one set of
' accessors per table column. Every accessor finds its cell by indexing the row with a column
' object taken from dt760_166. It also passes that column's ColumnName, then reads through
' GetFieldDec or writes through SetField. Most columns get a read-write property plus a read-only
' overload that takes bolNegative and forwards it as an extra argument to GetFieldDec. Nothing is
' cached here: each read goes back to the row's cell, so results reflect whatever the row holds at
' the moment of the call.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_166
    Inherits DataSetBase
    Partial Public Class _760_166Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload with no setter, so E_RK cannot be assigned through it; the Boolean is
        ''' handed unchanged to GetFieldDec as a third argument, and any effect it has on the
        ''' returned Decimal is decided inside that call.
        ''' </summary>
        Public ReadOnly Property E_RK(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column object is used twice: Me(column) fetches the current cell value
                ' through the row's default indexer, and ColumnName gives the helper the same
                ' column as text, so both arguments must name one column.
                Return GetFieldDec(Me(dt760_166.E_RKColumn), dt760_166.E_RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB allows a property to be overloaded by parameter list, so E_RL() and E_RL(bolNegative)
        ''' coexist; an assignment such as row.E_RL = x always resolves to this parameterless
        ''' version because the other overload has no setter.
        ''' </summary>
        Public Property E_RL() As Decimal
            Get
                ' Uses the two-argument form of GetFieldDec, so no bolNegative flag takes part;
                ' reading E_RL and E_RL(False) call different helper overloads and differ only in
                ' that missing third argument.
                Return GetFieldDec(Me(dt760_166.E_RLColumn), dt760_166.E_RLColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the current cell, the new value, then the column name, in that
                ' order; the Decimal parameter means callers' values are converted before the
                ' call, so assigning the Integer 5 arrives as 5D.
                SetField(Me(dt760_166.E_RLColumn), value, dt760_166.E_RLColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload repeats the getter of E_RL with one extra argument; when changing how
        ''' E_RL is read, both getters need the same column so the two forms stay consistent.
        ''' </summary>
        Public ReadOnly Property E_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RLColumn), dt760_166.E_RLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_RM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RMColumn), dt760_166.E_RMColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RMColumn), value, dt760_166.E_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RMColumn), dt760_166.E_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Worked round trip: setting E_RO = 12.5D passes the E_RO cell, 12.5D and the column name
        ''' to SetField, and a later E_RO read calls GetFieldDec on that same cell, so what comes
        ''' back depends only on those two helpers.
        ''' </summary>
        Public Property E_RO() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ROColumn), dt760_166.E_ROColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_ROColumn), value, dt760_166.E_ROColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ROColumn), dt760_166.E_ROColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern bound to E_RQColumn; the getter and setter each evaluate
        ''' dt760_166.E_RQColumn afresh on every call rather than holding a reference in this row.
        ''' </summary>
        Public Property E_RQ() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RQColumn), dt760_166.E_RQColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RQColumn), value, dt760_166.E_RQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RQColumn), dt760_166.E_RQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_RT() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RTColumn), dt760_166.E_RTColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RTColumn), value, dt760_166.E_RTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flag overload, this one is only readable, so code that computes a value with
        ''' bolNegative set and wants to store it must write through the parameterless E_RT.
        ''' </summary>
        Public ReadOnly Property E_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RTColumn), dt760_166.E_RTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_RU() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RUColumn), dt760_166.E_RUColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RUColumn), value, dt760_166.E_RUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RUColumn), dt760_166.E_RUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_RX is declared ahead of E_RW, but each accessor is bound only by the column object it
        ''' names, so their placement in source does not tie them to each other.
        ''' </summary>
        Public Property E_RX() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RXColumn), dt760_166.E_RXColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RXColumn), value, dt760_166.E_RXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RXColumn), dt760_166.E_RXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_RW() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RWColumn), dt760_166.E_RWColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RWColumn), value, dt760_166.E_RWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RWColumn), dt760_166.E_RWColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_RZ() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RZColumn), dt760_166.E_RZColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RZColumn), value, dt760_166.E_RZColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RZ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RZColumn), dt760_166.E_RZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The names change pattern from here, but the rule is unchanged: each property must
        ''' reference bridator own column in all three places. A copy that is left pointing at a
        ''' neighbouring column compiles, and then silently reads or writes the wrong field.
        ''' </summary>
        Public Property E_FC() As Decimal
            Get
                ' From E_FC on, the accessors still take column objects through dt760_166, so
                ' renaming or removing a column on that side breaks the build here rather than
                ' failing at run time.
                Return GetFieldDec(Me(dt760_166.E_FCColumn), dt760_166.E_FCColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The setter has no guard of its own: any Decimal, including zero or a negative
                ' value, goes straight to SetField, which alone decides how the cell is written.
                SetField(Me(dt760_166.E_FCColumn), value, dt760_166.E_FCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_FCColumn), dt760_166.E_FCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_AC() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ACColumn), dt760_166.E_ACColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_ACColumn), value, dt760_166.E_ACColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ACColumn), dt760_166.E_ACColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_PN() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_PNColumn), dt760_166.E_PNColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_PNColumn), value, dt760_166.E_PNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only E_PN overload passes bolNegative through unchanged; whether a True value
        ''' alters the result is decided by GetFieldDec, so callers should not assume a negated
        ''' number without checking that helper.
        ''' </summary>
        Public ReadOnly Property E_PN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_PNColumn), dt760_166.E_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_DI() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_DIColumn), dt760_166.E_DIColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_DIColumn), value, dt760_166.E_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_DIColumn), dt760_166.E_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_VO() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_VOColumn), dt760_166.E_VOColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_VOColumn), value, dt760_166.E_VOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_VOColumn), dt760_166.E_VOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_OP() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_OPColumn), dt760_166.E_OPColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_OPColumn), value, dt760_166.E_OPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_OP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_OPColumn), dt760_166.E_OPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_IS follows the same two-argument get, three-argument set and three-argument flagged
        ''' get as its neighbours, each bound to E_ISColumn.
        ''' </summary>
        Public Property E_IS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ISColumn), dt760_166.E_ISColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_ISColumn), value, dt760_166.E_ISColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_IS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_ISColumn), dt760_166.E_ISColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_IR() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_IRColumn), dt760_166.E_IRColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_IRColumn), value, dt760_166.E_IRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_IR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_IRColumn), dt760_166.E_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_RN is declared here rather than next to the other E_R accessors; only the column it
        ''' names matters, so it can be moved without changing behaviour.
        ''' </summary>
        Public Property E_RN() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RNColumn), dt760_166.E_RNColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_RNColumn), value, dt760_166.E_RNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_RN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_RNColumn), dt760_166.E_RNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name breaks the two-letter pattern, but the accessor is built the same way, bound to
        ''' E_StudiColumn in its getter, setter and flagged getter.
        ''' </summary>
        Public Property E_Studi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_StudiColumn), dt760_166.E_StudiColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_166.E_StudiColumn), value, dt760_166.E_StudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row class; any new Decimal column added to the table needs a
        ''' matching pair written in this same shape to be reachable with a typed property.
        ''' </summary>
        Public ReadOnly Property E_Studi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.E_StudiColumn), dt760_166.E_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
