' Exposes the columns of a row in the typed data set ds760_032 as Long properties on the nested
' row class _760_032Row. Most columns appear twice. The first is a read/write property whose
' getter calls GetFieldlong with False as its third argument and whose setter calls SetField. The
' second is a read-only overload whose bolNegative argument goes to GetFieldlong unchanged. Each
' accessor finds its cell through Me.Item with the column object held on dt760_032, and passes
' that column's name along, so conversion and change handling stay in the inherited helpers. The
' properties are grouped by the prefixes Q12E, Q18E, Q20E, Q23E and Q23CE, and each one touches
' only its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for the Q12E_Comp cell. The getter passes a fixed False, so reading
        ''' Q12E_Comp returns the same as Q12E_Comp(False) further down.
        ''' </summary>
        Public Property Q12E_Comp() As Long
            Get
                ' The same column object does two jobs: it selects the cell through Me.Item and
                ' supplies the name given to GetFieldlong. Both must refer to one column, or the
                ' value read and the name reported would disagree.
                Return GetFieldlong(Me.Item(dt760_032.Q12E_CompColumn), dt760_032.Q12E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current content from Me.Item, the new Long and the
                ' column name. Whether and how the cell is written is decided in the inherited
                ' helper, not in this setter.
                SetField(Me.Item(dt760_032.Q12E_CompColumn), value, dt760_032.Q12E_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that lets the caller pick GetFieldlong's third argument. It has no setter, so
        ''' writes must go through the parameterless Q12E_Comp. Q12E_Comp(True) differs from
        ''' Q12E_Comp only in that flag.
        ''' </summary>
        Public ReadOnly Property Q12E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q12E_CompColumn), dt760_032.Q12E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q12E_ImpDebito follows the same getter, setter and overload shape as Q12E_Comp, but
        ''' against its own Q12E_ImpDebitoColumn.
        ''' </summary>
        Public Property Q12E_ImpDebito() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q12E_ImpDebitoColumn), dt760_032.Q12E_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column is named twice in this call, once as the Item index and once for
                ' ColumnName. When copying this pattern, both must change together.
                SetField(Me.Item(dt760_032.Q12E_ImpDebitoColumn), value, dt760_032.Q12E_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives exactly the value of the parameterless Q12E_ImpDebito getter.
        ''' </summary>
        Public ReadOnly Property Q12E_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q12E_ImpDebitoColumn), dt760_032.Q12E_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q12E_Ecc completes the Q12E group, which has three columns: Comp, ImpDebito and Ecc.
        ''' </summary>
        Public Property Q12E_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q12E_EccColumn), dt760_032.Q12E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q12E_EccColumn), value, dt760_032.Q12E_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant of Q12E_Ecc that forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q12E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q12E_EccColumn), dt760_032.Q12E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q18E fields follow the same layout. Each of their getters and setters refers
        ''' only to bridator own Q18E column.
        ''' </summary>
        Public Property Q18E_Deb() As Long
            Get
                ' Q18E is the largest group here, with six columns: Deb, Cred, Rimb, Comp,
                ' ImpDebito and Ecc.
                Return GetFieldlong(Me.Item(dt760_032.Q18E_DebColumn), dt760_032.Q18E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q18E_DebColumn), value, dt760_032.Q18E_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any caller that needs the flag passed as True must use this overload, because the plain
        ''' Q18E_Deb getter always sends False.
        ''' </summary>
        Public ReadOnly Property Q18E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_DebColumn), dt760_032.Q18E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Cred is the only Cred column exposed by this row class.
        ''' </summary>
        Public Property Q18E_Cred() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_CredColumn), dt760_032.Q18E_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q18E_CredColumn), value, dt760_032.Q18E_CredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only; a value for Q18E_Cred can only be written through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q18E_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_CredColumn), dt760_032.Q18E_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q18E_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_RimbColumn), dt760_032.Q18E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing Q18E_Rimb goes through SetField with Q18E_RimbColumn alone, so no other
                ' Rimb column of the row is changed.
                SetField(Me.Item(dt760_032.Q18E_RimbColumn), value, dt760_032.Q18E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_RimbColumn), dt760_032.Q18E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Comp and Q12E_Comp are separate columns on dt760_032 with separate accessors.
        ''' </summary>
        Public Property Q18E_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_CompColumn), dt760_032.Q18E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q18E_CompColumn), value, dt760_032.Q18E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_CompColumn), dt760_032.Q18E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_ImpDebito pairs with Q12E_ImpDebito in name only. Each reads and writes its own
        ''' column.
        ''' </summary>
        Public Property Q18E_ImpDebito() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_ImpDebitoColumn), dt760_032.Q18E_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q18E_ImpDebitoColumn), value, dt760_032.Q18E_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18E_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_ImpDebitoColumn), dt760_032.Q18E_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q18E_Ecc() As Long
            Get
                ' The getter of Q18E_Ecc passes False, the same as the other parameterless getters
                ' in this class.
                Return GetFieldlong(Me.Item(dt760_032.Q18E_EccColumn), dt760_032.Q18E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q18E_EccColumn), value, dt760_032.Q18E_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q18E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q18E_EccColumn), dt760_032.Q18E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q20E group has four columns: Deb, Rimb, Comp and Ecc. Each repeats the read/write
        ''' plus read-only overload shape.
        ''' </summary>
        Public Property Q20E_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_DebColumn), dt760_032.Q20E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q20E_DebColumn), value, dt760_032.Q20E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q20E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as given. The property itself never inspects or changes
                ' bolNegative.
                Return GetFieldlong(Me.Item(dt760_032.Q20E_DebColumn), dt760_032.Q20E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q20E_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_RimbColumn), dt760_032.Q20E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, it hands the value straight to SetField without checking
                ' its sign or range.
                SetField(Me.Item(dt760_032.Q20E_RimbColumn), value, dt760_032.Q20E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q20E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_RimbColumn), dt760_032.Q20E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q20E_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_CompColumn), dt760_032.Q20E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q20E_CompColumn), value, dt760_032.Q20E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q20E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_CompColumn), dt760_032.Q20E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q20E_Ecc ends the Q20E group. Its overload below follows the same forwarding rule.
        ''' </summary>
        Public Property Q20E_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_EccColumn), dt760_032.Q20E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q20E_EccColumn), value, dt760_032.Q20E_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q20E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q20E_EccColumn), dt760_032.Q20E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q23E group has the same four suffixes as Q20E (Deb, Rimb, Comp and Ecc), each bound
        ''' to a Q23E column.
        ''' </summary>
        Public Property Q23E_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_DebColumn), dt760_032.Q23E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q23E_DebColumn), value, dt760_032.Q23E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_DebColumn), dt760_032.Q23E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23E_Rimb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_RimbColumn), dt760_032.Q23E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only Q23E_RimbColumn is written here. The similarly named Q23CE_Rimb property
                ' further down uses a different column.
                SetField(Me.Item(dt760_032.Q23E_RimbColumn), value, dt760_032.Q23E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_RimbColumn), dt760_032.Q23E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23E_Comp() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_CompColumn), dt760_032.Q23E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q23E_CompColumn), value, dt760_032.Q23E_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Q23E_Comp that passes bolNegative through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q23E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_CompColumn), dt760_032.Q23E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23E_Ecc() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23E_EccColumn), dt760_032.Q23E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_032.Q23E_EccColumn), value, dt760_032.Q23E_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' Closes the Q23E group. After it come the Q23CE properties, which use their own
                ' columns.
                Return GetFieldlong(Me.Item(dt760_032.Q23E_EccColumn), dt760_032.Q23E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q23CE is a separate prefix from Q23E, with bridator own columns. Values set here never
        ''' touch the Q23E cells.
        ''' </summary>
        Public Property Q23CE_Deb() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q23CE_DebColumn), dt760_032.Q23CE_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only Q23CE_DebColumn. Because the column objects differ, Q23E_Deb keeps
                ' its value when this setter runs.
                SetField(Me.Item(dt760_032.Q23CE_DebColumn), value, dt760_032.Q23CE_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23CE_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' Q23CE_Deb(False) returns the same value as the parameterless Q23CE_Deb getter.
                Return GetFieldlong(Me.Item(dt760_032.Q23CE_DebColumn), dt760_032.Q23CE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Shadows hides any inherited member named Q23CE_Rimb. Code holding the row as _760_032Row
        ''' reaches this column, while code holding it as a base-class reference resolves the name
        ''' against the base type. This is the only property in the class declared with Shadows.
        ''' </summary>
        Public Shadows Property Q23CE_Rimb() As Long
            Get
                ' Reads Q23CE_RimbColumn with the fixed False flag, like the other parameterless
                ' getters.
                Return GetFieldlong(Me.Item(dt760_032.Q23CE_RimbColumn), dt760_032.Q23CE_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Passes the new value and Q23CE_RimbColumn's name to SetField, touching no Q23E
                ' cell.
                SetField(Me.Item(dt760_032.Q23CE_RimbColumn), value, dt760_032.Q23CE_RimbColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
