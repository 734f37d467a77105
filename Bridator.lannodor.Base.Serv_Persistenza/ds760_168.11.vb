Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only by design: the argument only chooses how the stored amount is interpreted on
        ''' the way out, so there is nothing for a setter to receive.
        ''' </summary>
        Public ReadOnly Property GN6ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The row indexer yields the raw cell, which is DBNull.Value for an unset column
                ' rather than an exception, so GetFieldlong decides what an empty cell becomes.
                ' The column name travels separately because the cell value alone no longer
                ' identifies bridator column.
                Return GetFieldlong(Me(dt760_168.GN6ACE_IresColumn), dt760_168.GN6ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount is exposed as an overloaded pair: this parameterless read/write property and
        ''' a read-only variant taking bolNegative. Visual Basic resolves them by argument count, so
        ''' callers that omit the argument always get this one.
        ''' </summary>
        Public Property GN6TerzoSettore_Ires() As Long
            Get
                ' Passing False here makes this getter return exactly what the bolNegative
                ' overload returns when called with False. Keep the two in step if one is changed.
                Return GetFieldlong(Me(dt760_168.GN6TerzoSettore_IresColumn), dt760_168.GN6TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is written as given, with no sign adjustment. Sign handling exists
                ' only on the read side, so a value read with bolNegative True and written back
                ' here can store a different number than was read.
                SetField(Of Long)(Me(dt760_168.GN6TerzoSettore_IresColumn), value, dt760_168.GN6TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the read/write property above; only the bolNegative argument differs, and
        ''' it reaches GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property GN6TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The row indexer takes the DataColumn object itself rather than a name, so the
                ' lookup needs no string match. A DataRow accepts that column only if it belongs
                ' to the row's own table, and a column from another table instance throws instead
                ' of returning a value.
                Return GetFieldlong(Me(dt760_168.GN6TerzoSettore_IresColumn), dt760_168.GN6TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN6_Ires is a column of its own. Nothing in this class adds GN6ACE_Ires and
        ''' GN6TerzoSettore_Ires into it, so if a caller wants a total there it must compute and
        ''' store it.
        ''' </summary>
        Public Property GN6_Ires() As Long
            Get
                ' The False literal is fixed in the getter. A caller that read this amount earlier
                ' with True gets no memory of that choice here, because the flag is never stored
                ' on the row.
                Return GetFieldlong(Me(dt760_168.GN6_IresColumn), dt760_168.GN6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The explicit Of Long fixes SetField's generic type to match the property. A
                ' caller assigning an Integer such as 250 has it widened to Long 250 before the
                ' write. If the property type ever changes, this type argument has to change with
                ' it.
                SetField(Of Long)(Me(dt760_168.GN6_IresColumn), value, dt760_168.GN6_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the pair by argument count, so GN6_Ires(True) resolves here
        ''' and plain GN6_Ires resolves to the read/write property. Because this variant is
        ''' ReadOnly, a statement such as GN6_Ires(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property GN6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN6_IresColumn), dt760_168.GN6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The GN15 block starts here. As in the GN6 block, each amount is an independent column
        ''' read through GetFieldlong and written through SetField, with no cross-check between
        ''' amounts.
        ''' </summary>
        Public Property GN15DaRS_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRS_IresColumn), dt760_168.GN15DaRS_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter passes the cell, the value and the column name in the same order as
                ' every other setter in both files. A change to SetField's signature therefore
                ' touches all of them alike.
                SetField(Of Long)(Me(dt760_168.GN15DaRS_IresColumn), value, dt760_168.GN15DaRS_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15DaRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is not kept on the row. Every read passes its own value, so the same
                ' stored cell serves both readings.
                Return GetFieldlong(Me(dt760_168.GN15DaRS_IresColumn), dt760_168.GN15DaRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN15PrecDich_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15PrecDich_IresColumn), dt760_168.GN15PrecDich_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The property type is Long, so assigning Nothing yields 0 and this setter stores
                ' zero. It has no way to put the cell back to DBNull.
                SetField(Of Long)(Me(dt760_168.GN15PrecDich_IresColumn), value, dt760_168.GN15PrecDich_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15PrecDich_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15PrecDich_IresColumn), dt760_168.GN15PrecDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount names its column six times: twice in the getter, twice in the setter and
        ''' twice in the overload. When a pair is copied for a new amount, all six references must
        ''' be edited, or reads and writes land on different cells.
        ''' </summary>
        Public Property GN15Erog_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15Erog_IresColumn), dt760_168.GN15Erog_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The name argument comes from the same column object as the cell, so the two
                ' agree as long as both references are edited together.
                SetField(Of Long)(Me(dt760_168.GN15Erog_IresColumn), value, dt760_168.GN15Erog_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15Erog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15Erog_IresColumn), dt760_168.GN15Erog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN15DaRQ62, GN15DaRQ62c12, GN15DaRQ43c11 and GN15DaRQ43c12 are four separate columns.
        ''' Their shared prefixes do not make the class treat them as a group, and setting one
        ''' leaves the other three unchanged.
        ''' </summary>
        Public Property GN15DaRQ62_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62_IresColumn), dt760_168.GN15DaRQ62_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN15DaRQ62_IresColumn), value, dt760_168.GN15DaRQ62_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15DaRQ62_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62_IresColumn), dt760_168.GN15DaRQ62_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN15DaRQ62c12_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62c12_IresColumn), dt760_168.GN15DaRQ62c12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN15DaRQ62c12_IresColumn), value, dt760_168.GN15DaRQ62c12_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as GN15DaRQ62c12_Ires above. Called with False, it
        ''' returns what that property's getter returns.
        ''' </summary>
        Public ReadOnly Property GN15DaRQ62c12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62c12_IresColumn), dt760_168.GN15DaRQ62c12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN15DaRQ43c11_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c11_IresColumn), dt760_168.GN15DaRQ43c11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN15DaRQ43c11_IresColumn), value, dt760_168.GN15DaRQ43c11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15DaRQ43c11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c11_IresColumn), dt760_168.GN15DaRQ43c11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN15DaRQ43c12_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c12_IresColumn), dt760_168.GN15DaRQ43c12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, this one performs no range check. Any Long, negative
                ' values included, reaches SetField as given.
                SetField(Of Long)(Me(dt760_168.GN15DaRQ43c12_IresColumn), value, dt760_168.GN15DaRQ43c12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15DaRQ43c12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c12_IresColumn), dt760_168.GN15DaRQ43c12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN15VocSociale_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15VocSociale_IresColumn), dt760_168.GN15VocSociale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing this amount does not update any other GN15 column. Derived figures
                ' elsewhere must be recomputed by whoever depends on them.
                SetField(Of Long)(Me(dt760_168.GN15VocSociale_IresColumn), value, dt760_168.GN15VocSociale_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN15VocSociale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15VocSociale_IresColumn), dt760_168.GN15VocSociale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The remaining amounts repeat the same pattern against their own columns. A new amount
        ''' needs both the read/write property and the bolNegative overload, each pointing at the
        ''' same column, or the two views can read different cells.
        ''' </summary>
        Public Property GN22AceRes_Ires() As Long
            Get
                ' GN22AceRes_Ires and GN22Ace_Ires, like GN22StartUpRes_Ires and GN22StartUp_Ires,
                ' point at different columns even though their names share a stem. Choosing the
                ' wrong one of a pair compiles and runs but reads another cell.
                Return GetFieldlong(Me(dt760_168.GN22AceRes_IresColumn), dt760_168.GN22AceRes_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22AceRes_IresColumn), value, dt760_168.GN22AceRes_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN22AceRes_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22AceRes_IresColumn), dt760_168.GN22AceRes_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column comes from dt760_168, so this property works only while that table still
        ''' defines GN22StartUpRes_IresColumn. Renaming the column there must be mirrored in all six
        ''' references below.
        ''' </summary>
        Public Property GN22StartUpRes_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22StartUpRes_IresColumn), dt760_168.GN22StartUpRes_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22StartUpRes_IresColumn), value, dt760_168.GN22StartUpRes_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN22StartUpRes_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22StartUpRes_IresColumn), dt760_168.GN22StartUpRes_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN22DiCuiNoAttr_Ires is stored independently. No code here keeps it within any other
        ''' GN22 amount, so such a relation, if needed, has to be kept by the caller.
        ''' </summary>
        Public Property GN22DiCuiNoAttr_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22DiCuiNoAttr_IresColumn), dt760_168.GN22DiCuiNoAttr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22DiCuiNoAttr_IresColumn), value, dt760_168.GN22DiCuiNoAttr_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN22DiCuiNoAttr_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22DiCuiNoAttr_IresColumn), dt760_168.GN22DiCuiNoAttr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN22Ace_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22Ace_IresColumn), dt760_168.GN22Ace_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes straight to SetField. A value read earlier through
                ' GN22Ace_Ires(True) and assigned back here is written as returned, whatever sign
                ' handling that read applied.
                SetField(Of Long)(Me(dt760_168.GN22Ace_IresColumn), value, dt760_168.GN22Ace_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN22Ace_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22Ace_IresColumn), dt760_168.GN22Ace_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN22PlusDet_Ires follows the same read/write and read-only pairing as its neighbours,
        ''' against its own column.
        ''' </summary>
        Public Property GN22PlusDet_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22PlusDet_IresColumn), dt760_168.GN22PlusDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22PlusDet_IresColumn), value, dt760_168.GN22PlusDet_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property GN22PlusDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22PlusDet_IresColumn), dt760_168.GN22PlusDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN22StartUp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22StartUp_IresColumn), dt760_168.GN22StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22StartUp_IresColumn), value, dt760_168.GN22StartUp_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Called with False, this returns exactly what the parameterless GN22StartUp_Ires getter
        ''' above returns, since both pass the same column and name to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property GN22StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22StartUp_IresColumn), dt760_168.GN22StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GN22CampioneIta_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22CampioneIta_IresColumn), dt760_168.GN22CampioneIta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_168.GN22CampioneIta_IresColumn), value, dt760_168.GN22CampioneIta_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload adds no caching. Every call re-reads the cell through the indexer, so it
        ''' always reflects the latest assignment made through the setter above.
        ''' </summary>
        Public ReadOnly Property GN22CampioneIta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN22CampioneIta_IresColumn), dt760_168.GN22CampioneIta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this declaration carries the Overloads keyword. Visual Basic then
        ''' requires any other GN22ZES_Ires property declared in this class, such as a bolNegative
        ''' variant, to carry Overloads as well, or compilation fails.
        ''' </summary>
        Public Overloads Property GN22ZES_Ires() As Long
            Get
                ' No bolNegative variant accompanies GN22ZES_Ires here, so reads through this
                ' property always pass False to GetFieldlong.
                Return GetFieldlong(Me(dt760_168.GN22ZES_IresColumn), dt760_168.GN22ZES_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other amounts, the write is typed Of Long and carries the column
                ' name taken from the same column object as the cell, so value, cell and name stay
                ' consistent.
                SetField(Of Long)(Me(dt760_168.GN22ZES_IresColumn), value, dt760_168.GN22ZES_IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
