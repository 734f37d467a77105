Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every amount in this row follows the same pattern: a read/write Long property plus a
        ''' read-only overload that takes the negative flag, both bound to one column of dt760_027.
        ''' Adding a field means adding both members and the matching column on the table.
        ''' </summary>
        Public Property N23Man_Ires() As Long
            Get
                ' The plain getter always passes False, so it returns the same as
                ' N23Man_Ires(False). A caller that needs negative handling must call the overload
                ' explicitly. The same holds for every plain getter in this row.
                Return Me.GetFieldlong(Me(Me.dt760_027.N23Man_IresColumn), Me.dt760_027.N23Man_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell and the column name both come from the same column object, and nothing
                ' here checks that they match. When this pattern is copied for a new field,
                ' replace the column in both places, or the value and the name will refer to
                ' different fields.
                Me.SetField(Me(Me.dt760_027.N23Man_IresColumn), Value, Me.dt760_027.N23Man_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares bridator name with the read/write property and differs only by the
        ''' Boolean argument, which VB allows for properties. It has no setter, so the flag applies
        ''' to reads only. A value written through the plain property is stored the same way
        ''' whatever flag is later used to read it back.
        ''' </summary>
        Public ReadOnly Property N23Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Keep this column identical to the one in the plain property above, so that
                ' N23Man_Ires and N23Man_Ires(False) cannot disagree.
                Return Me.GetFieldlong(Me(Me.dt760_027.N23Man_IresColumn), Me.dt760_027.N23Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N23 group holds two separate values, N23Man_Ires above and N23_Ires here. Each
        ''' property reads and writes only its own column, so changing one never updates the other,
        ''' and any relation between them has to be kept by the caller.
        ''' </summary>
        Public Property N23_Ires() As Long
            Get
                ' Me(column) uses the DataRow indexer keyed by a DataColumn object, so it yields
                ' the cell's current value as an Object. That value can be DBNull.Value, and it is
                ' handed to GetFieldlong unchanged together with the column name.
                Return Me.GetFieldlong(Me(Me.dt760_027.N23_IresColumn), Me.dt760_027.N23_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Arguments are evaluated left to right, so the first argument is whatever the
                ' cell holds at the moment of the call and the new Long comes second. Swapping
                ' those two would hand SetField the old and new values in each other's places.
                Me.SetField(Me(Me.dt760_027.N23_IresColumn), Value, Me.dt760_027.N23_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this member whenever a Boolean argument is supplied, as in
        ''' N23_Ires(True). A statement such as N23_Ires(True) = 5 does not compile because this
        ''' overload is ReadOnly, so every write goes through the plain property.
        ''' </summary>
        Public ReadOnly Property N23_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' If dt760_027 returns a column from a table other than the one that owns this
                ' row, the DataRow indexer throws an ArgumentException before GetFieldlong is
                ' reached.
                Return Me.GetFieldlong(Me(Me.dt760_027.N23_IresColumn), Me.dt760_027.N23_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N24_Ires has no sibling columns in this row. As with every field here, the name that
        ''' reaches the base class comes from the column's ColumnName, not from the property name.
        ''' </summary>
        Public Property N24_Ires() As Long
            Get
                ' The name argument is read from the DataColumn at run time. Renaming this
                ' property therefore changes nothing that GetFieldlong receives, while renaming
                ' the column changes it at once for every reader and writer of this field.
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresColumn), Me.dt760_027.N24_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' With Option Strict Off, a Double or Decimal assigned here is converted
                ' implicitly to Long, and VB rounds it to the nearest integer, with ties going to
                ' even. For example, 2.5 is stored as 2 and 3.5 as 4.
                Me.SetField(Me(Me.dt760_027.N24_IresColumn), Value, Me.dt760_027.N24_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N24_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller holding a Boolean variable can pass it straight through and choose the
                ' flag at run time. With the flag False, N24_Ires(flag) gives the same result as
                ' the plain getter.
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresColumn), Me.dt760_027.N24_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N25 group runs from here through N25_Ires. Each member resolves its column by member
        ''' reference, not by position, so reordering these properties in the source has no effect
        ''' on behaviour.
        ''' </summary>
        Public Property N25_S253_Ires() As Long
            Get
                ' Me.dt760_027 is evaluated on every access. The column used is whatever that
                ' member returns at the time of the call, not one captured when the row was
                ' created.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S253_IresColumn), Me.dt760_027.N25_S253_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The old value is read through the indexer to build the first argument. For a row
                ' in the Deleted state that read throws DeletedRowInaccessibleException, so the
                ' setter fails before SetField runs.
                Me.SetField(Me(Me.dt760_027.N25_S253_IresColumn), Value, Me.dt760_027.N25_S253_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25_S253_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_S253_IresColumn), Me.dt760_027.N25_S253_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N25Bonus_Ires, N25SchoolBonus_Ires, N25SportBonus_Ires and N25BonusBonif_Ires share a
        ''' prefix, but this class binds them to four unrelated columns. Setting one leaves the
        ''' other three as they were.
        ''' </summary>
        Public Property N25Bonus_Ires() As Long
            Get
                ' Suppose this cell holds 1200. Then this getter and N25Bonus_Ires(False) both
                ' make the call GetFieldlong(1200, column name, False), so they return the same
                ' number. N25Bonus_Ires(True) makes the same call with True instead.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25Bonus_IresColumn), Me.dt760_027.N25Bonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25Bonus_IresColumn), Value, Me.dt760_027.N25Bonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25Bonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25Bonus_IresColumn), Me.dt760_027.N25Bonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N25SchoolBonus_Ires() As Long
            Get
                ' On a newly added row whose column keeps the default DefaultValue of
                ' DBNull.Value, DBNull is what reaches GetFieldlong here. What a null cell reads
                ' as is decided there, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so assigning Nothing from VB passes 0 rather than a null.
                ' This setter alone cannot put DBNull into the column.
                Me.SetField(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Value, Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25SchoolBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SchoolBonus_IresColumn), Me.dt760_027.N25SchoolBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N25SportBonus_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SportBonus_IresColumn), Me.dt760_027.N25SportBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning a value beyond Long.MaxValue raises an OverflowException during the
                ' implicit conversion, before this setter body runs. One example is the Decimal
                ' 9223372036854775808.
                Me.SetField(Me(Me.dt760_027.N25SportBonus_IresColumn), Value, Me.dt760_027.N25SportBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25SportBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SportBonus_IresColumn), Me.dt760_027.N25SportBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N25BonusBonif_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusBonif_IresColumn), Me.dt760_027.N25BonusBonif_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25BonusBonif_IresColumn), Value, Me.dt760_027.N25BonusBonif_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25BonusBonif_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25BonusBonif_IresColumn), Me.dt760_027.N25BonusBonif_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N25AlloggiSoc_Ires follows the same single-column pattern. Its getter and setter touch
        ''' no other N25 column.
        ''' </summary>
        Public Property N25AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Value, Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AlloggiSoc_IresColumn), Me.dt760_027.N25AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB identifiers are case-insensitive. A copy of this property that changes only the
        ''' letter case of the column member still binds to this same column.
        ''' </summary>
        Public Property N25FondazionBRIDATOR_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Value, Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25FondazionBRIDATOR_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATOR_IresColumn), Me.dt760_027.N25FondazionBRIDATOR_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N25SocialBonus_Ires is the last detail column before N25_Ires. Adding a new N25 detail
        ''' field means adding both members here and the column on the table, and nothing else in
        ''' this row updates to include it.
        ''' </summary>
        Public Property N25SocialBonus_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SocialBonus_IresColumn), Me.dt760_027.N25SocialBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25SocialBonus_IresColumn), Value, Me.dt760_027.N25SocialBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25SocialBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25SocialBonus_IresColumn), Me.dt760_027.N25SocialBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This value has bridator own column. Nothing in this row derives it from the other N25
        ''' properties above, so changing those leaves this one untouched.
        ''' </summary>
        Public Property N25_Ires() As Long
            Get
                ' Suppose the detail columns are set to 100, 200 and 300. This getter still
                ' returns the result for whatever was last written to the N25_Ires column, not
                ' 600, unless a caller computes and sets the total.
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_IresColumn), Me.dt760_027.N25_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25_IresColumn), Value, Me.dt760_027.N25_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25_IresColumn), Me.dt760_027.N25_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N26RitNonUt_Ires and N26_Ires form a pair like the N23 pair. Each is bound to its own
        ''' column, and neither property reads the other.
        ''' </summary>
        Public Property N26RitNonUt_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUt_IresColumn), Me.dt760_027.N26RitNonUt_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N26RitNonUt_IresColumn), Value, Me.dt760_027.N26RitNonUt_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26RitNonUt_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUt_IresColumn), Me.dt760_027.N26RitNonUt_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N26_Ires() As Long
            Get
                ' The same evaluation order holds in every getter here. The cell is read first,
                ' then the column name, and both come from the same column member.
                Return Me.GetFieldlong(Me(Me.dt760_027.N26_IresColumn), Me.dt760_027.N26_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N26_IresColumn), Value, Me.dt760_027.N26_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N26_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26_IresColumn), Me.dt760_027.N26_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N27_Ires and N28_Ires each stand alone, with one column apiece and the usual plain and
        ''' flagged accessors.
        ''' </summary>
        Public Property N27_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27_IresColumn), Me.dt760_027.N27_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N27_IresColumn), Value, Me.dt760_027.N27_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N27_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27_IresColumn), Me.dt760_027.N27_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N28_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28_IresColumn), Me.dt760_027.N28_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N28_IresColumn), Value, Me.dt760_027.N28_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N28_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28_IresColumn), Me.dt760_027.N28_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q62 pair is the only one in this row without the N prefix. The two names differ by
        ''' one letter, so a copied line that keeps the wrong column member would silently read or
        ''' write the other field.
        ''' </summary>
        Public Property Q62DaRC_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRC_IresColumn), Me.dt760_027.Q62DaRC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.Q62DaRC_IresColumn), Value, Me.dt760_027.Q62DaRC_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRC_IresColumn), Me.dt760_027.Q62DaRC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62DaRD_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRD_IresColumn), Me.dt760_027.Q62DaRD_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An assignment in a With block or through a late-bound Object goes through this
                ' setter too. With Option Strict Off, late binding resolves the plain property
                ' when no argument is given.
                Me.SetField(Me(Me.dt760_027.Q62DaRD_IresColumn), Value, Me.dt760_027.Q62DaRD_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRD_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here only changes the flag argument to GetFieldlong. The stored
                ' cell value is the same one the plain getter reads.
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62DaRD_IresColumn), Me.dt760_027.Q62DaRD_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
