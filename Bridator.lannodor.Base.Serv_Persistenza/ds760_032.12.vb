' Typed Long accessors for the row class nested in ds760_032, each reading or writing one column
' of the table reached through dt760_032. Every column follows the same pattern. A read/write
' property's getter calls GetFieldlong with the cell value, the column name and False, and its
' setter hands SetField the current cell value, the new value and the column name. A read-only
' overload of the same name passes a caller-chosen bolNegative flag to GetFieldlong in place of
' False. Nothing is cached here, so reads and writes need no set order, and conversion and null
' handling are left to the two helpers.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

#Region " Fields "
#End Region ' Fields

#Region " Properties (table) "
#End Region ' Properties (table)

#Region " Records "
    Public Partial Class _760_032Row
        Inherits DataRowBase

#Region " Fields "
#End Region ' Fields

#Region " Properties "


        ''' <summary>
        ''' Parameterless form of the pair: it fixes the flag at False, so row.Q97S_CredTra and
        ''' row.Q97S_CredTra(False) make the same GetFieldlong call. The name string sent along
        ''' comes from ColumnName, not from this property's name, so the two may differ.
        ''' </summary>
        Public Property Q97S_CredTra() As Long
            Get
                ' The column's value and bridator name are taken from the same column object. Keep both
                ' arguments on one column when copying this pattern, or the helper gets one
                ' column's value with another column's name.
                Return GetFieldlong(Me(Me.dt760_032.Q97S_CredTraColumn), Me.dt760_032.Q97S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell as it stands before the write, read through the
                ' row's default indexer with the column object. SetField therefore receives the
                ' old value and the new one together, and it gets the name as a separate string
                ' for its own use.
                SetField(Me(Me.dt760_032.Q97S_CredTraColumn), Value, Me.dt760_032.Q97S_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two Q97S_CredTra properties by argument list, so
        ''' row.Q97S_CredTra(True) lands here. It has no setter, so every write goes through the
        ''' parameterless form and always sees a flag of False.
        ''' </summary>
        Public ReadOnly Property Q97S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_CredTraColumn), Me.dt760_032.Q97S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The square brackets only escape the identifier; [Q105S_Deb] and Q105S_Deb are the same
        ''' name to callers, so the brackets can be dropped or added without breaking call sites.
        ''' </summary>
        Public Property [Q105S_Deb]() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_DebColumn), Me.dt760_032.Q105S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q105S_DebColumn), Value, Me.dt760_032.Q105S_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same bracketed name as the read/write property above, overloaded by its Boolean
        ''' parameter; the flag is forwarded unchanged as the third GetFieldlong argument.
        ''' </summary>
        Public ReadOnly Property [Q105S_Deb](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_DebColumn), Me.dt760_032.Q105S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like each property here, it reads and writes through Q105S_RimbColumn only. If this
        ''' block is copied for a new column, every column reference in the getter, the setter and
        ''' the overload must change together, or one accessor keeps hitting the old column.
        ''' </summary>
        Public Property Q105S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_RimbColumn), Me.dt760_032.Q105S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q105S_RimbColumn), Value, Me.dt760_032.Q105S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q105S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_RimbColumn), Me.dt760_032.Q105S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q105S_Comp has a Comp column where the Q106S, Q15S and Q15RS blocks have none. Each
        ''' block lists only the columns its table exposes, so adding a property here needs a
        ''' matching column object on dt760_032.
        ''' </summary>
        Public Property [Q105S_Comp]() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_CompColumn), Me.dt760_032.Q105S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q105S_CompColumn), Value, Me.dt760_032.Q105S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Q105S_Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_CompColumn), Me.dt760_032.Q105S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Worked case: reading row.Q105S_Ecc calls GetFieldlong(cell, name, False), and reading
        ''' row.Q105S_Ecc(True) calls GetFieldlong(cell, name, True) on the same cell. Only the flag
        ''' differs between the two reads.
        ''' </summary>
        Public Property Q105S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_EccColumn), Me.dt760_032.Q105S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q105S_EccColumn), Value, Me.dt760_032.Q105S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q105S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_EccColumn), Me.dt760_032.Q105S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q105S_CredTra and Q97S_CredTra share a suffix but use separate column objects. Writing
        ''' one leaves the other untouched, and a prefix slip in a copied line would silently move
        ''' reads to the other column.
        ''' </summary>
        Public Property Q105S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_CredTraColumn), Me.dt760_032.Q105S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q105S_CredTraColumn), Value, Me.dt760_032.Q105S_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q105S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q105S_CredTraColumn), Me.dt760_032.Q105S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q106S properties follow the same getter and setter shape. The read/write member
        ''' always supplies False, so a caller that needs the flag set must use the one-argument
        ''' overload below.
        ''' </summary>
        Public Property Q106S_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_DebColumn), Me.dt760_032.Q106S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q106S_DebColumn), Value, Me.dt760_032.Q106S_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so assigning row.Q106S_Deb(True) = x does not compile; writes use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Q106S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_DebColumn), Me.dt760_032.Q106S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_RimbColumn), Me.dt760_032.Q106S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q106S_RimbColumn), Value, Me.dt760_032.Q106S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q106S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_RimbColumn), Me.dt760_032.Q106S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q106S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_EccColumn), Me.dt760_032.Q106S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q106S_EccColumn), Value, Me.dt760_032.Q106S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q106S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q106S_EccColumn), Me.dt760_032.Q106S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q15S_Deb and Q15RS_Deb below are separate columns whose names differ by one letter. Each
        ''' property is bound to its own column object, so a value written through one is not seen
        ''' through the other.
        ''' </summary>
        Public Property Q15S_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_DebColumn), Me.dt760_032.Q15S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15S_DebColumn), Value, Me.dt760_032.Q15S_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_DebColumn), Me.dt760_032.Q15S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q15S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_RimbColumn), Me.dt760_032.Q15S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15S_RimbColumn), Value, Me.dt760_032.Q15S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_RimbColumn), Me.dt760_032.Q15S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q15S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_EccColumn), Me.dt760_032.Q15S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15S_EccColumn), Value, Me.dt760_032.Q15S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15S_EccColumn), Me.dt760_032.Q15S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q15RS block has the same Deb, Rimb and Ecc shape as the Q15S block, but it uses only
        ''' the Q15RS column objects on dt760_032.
        ''' </summary>
        Public Property Q15RS_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_DebColumn), Me.dt760_032.Q15RS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15RS_DebColumn), Value, Me.dt760_032.Q15RS_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15RS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_DebColumn), Me.dt760_032.Q15RS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q15RS_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_RimbColumn), Me.dt760_032.Q15RS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15RS_RimbColumn), Value, Me.dt760_032.Q15RS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15RS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_RimbColumn), Me.dt760_032.Q15RS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q15RS_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_EccColumn), Me.dt760_032.Q15RS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q15RS_EccColumn), Value, Me.dt760_032.Q15RS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q15RS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q15RS_EccColumn), Me.dt760_032.Q15RS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I1 block adds a Cred column beside Deb, Rimb and Comp. Like the other properties it
        ''' returns Long, so whatever GetFieldlong yields for an empty cell is what callers see
        ''' here.
        ''' </summary>
        Public Property [I1_Deb]() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_DebColumn), Me.dt760_032.I1_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.I1_DebColumn), Value, Me.dt760_032.I1_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [I1_Deb](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_DebColumn), Me.dt760_032.I1_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter passes Value as a Long straight to SetField, with no range check or sign
        ''' change here, so any rule about negative amounts must live in the helpers or in the
        ''' callers.
        ''' </summary>
        Public Property [I1_Cred]() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_CredColumn), Me.dt760_032.I1_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.I1_CredColumn), Value, Me.dt760_032.I1_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [I1_Cred](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_CredColumn), Me.dt760_032.I1_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I1_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_RimbColumn), Me.dt760_032.I1_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.I1_RimbColumn), Value, Me.dt760_032.I1_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I1_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_RimbColumn), Me.dt760_032.I1_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last column pair of the row. Anything new added after it should keep the same argument
        ''' order: cell value, then value, then column name for SetField, and cell value, then
        ''' column name, then flag for GetFieldlong.
        ''' </summary>
        Public Property [I1_Comp]() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_CompColumn), Me.dt760_032.I1_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.I1_CompColumn), Value, Me.dt760_032.I1_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every overload here, it forwards the caller's flag; the parameterless property
        ''' above always passes False.
        ''' </summary>
        Public ReadOnly Property [I1_Comp](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.I1_CompColumn), Me.dt760_032.I1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region ' Properties

#Region " Methods "
#End Region ' Methods

    End Class ' _760_032Row

#End Region ' Records

End Class ' ds760_032
