' Gives typed Int64 access to the amounts held in one row of ds760_032, with each amount bound to
' its own column of dt760_032. Reads pass the cell from Me.Item, the column's name and a sign flag
' to the base GetFieldlong. Writes pass the cell, the new value and the column name to the base
' SetField, so conversion, null handling and checks live in the base class. Most amounts have a
' read-write form plus a flagged read-only form, but I_SaldoVersato has only the flagged form and
' T2S_ImpDebito only the unflagged one. The properties share nothing but the row, need no call
' order, and Option Strict Off lets implicit narrowing and late binding compile throughout the
' file.
Option Strict Off
Option Explicit On

Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Shadows hides every base-class member named I_SaldoVersato, so code holding a
        ''' _760_032Row reference reaches this property, while code holding a DataRowBase reference
        ''' still reaches the base member. Because this form has no setter, writes to this column
        ''' must use another path.
        ''' </summary>
        Public Shadows ReadOnly Property I_SaldoVersato(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The caller's flag goes to GetFieldlong unchanged, so whatever bolNegative means
                ' for the returned sign is decided entirely in the base class, not here.
                Return MyBase.GetFieldlong(Me.Item(dt760_032.I_SaldoVersatoColumn), dt760_032.I_SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each amount is a pair of same-named overloads on one column. The parameterless form
        ''' reads and writes, and the form taking bolNegative only reads. I_Ecc returns the same as
        ''' I_Ecc(False), because bridator getter hard-codes False.
        ''' </summary>
        Public Property I_Ecc() As System.Int64
            Get
                ' The cell and the name both come from dt760_032.I_EccColumn. If either argument
                ' is changed alone, one column's value is read under another column's name.
                Return MyBase.GetFieldlong(Me.Item(dt760_032.I_EccColumn), dt760_032.I_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The row changes only through SetField, and the property never assigns Me.Item
                ' itself. The current cell is passed in alongside Value so the base class can see
                ' the old and the new content together.
                MyBase.SetField(Me.Item(dt760_032.I_EccColumn), Value, dt760_032.I_EccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks the overload by argument count, so I_Ecc and I_Ecc() resolve to the
        ''' read-write form and I_Ecc(True) resolves to this read-only one. An assignment such as
        ''' I_Ecc(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property I_Ecc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.I_EccColumn), dt760_032.I_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IVAFEE amounts (Deb, Cred, Rimb, Comp, Ecc) repeat the I_Ecc pair. Each pair is
        ''' bound only to bridator own column.
        ''' </summary>
        Public Property IVAFEE_Deb() As System.Int64
            Get
                ' A plain read of IVAFEE_Deb and IVAFEE_Deb(False) take the same call path with
                ' the same three arguments.
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_DebColumn), dt760_032.IVAFEE_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' As an example, assigning IVAFEE_Deb = 300 hands 300, the IVAFEE_Deb cell and its
                ' name to SetField. A later plain read of IVAFEE_Deb then returns whatever
                ' GetFieldlong makes of that stored cell with the flag False.
                MyBase.SetField(Me.Item(dt760_032.IVAFEE_DebColumn), Value, dt760_032.IVAFEE_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Deb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_DebColumn), dt760_032.IVAFEE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVAFEE_Cred() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_CredColumn), dt760_032.IVAFEE_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVAFEE_CredColumn), Value, dt760_032.IVAFEE_CredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged readers of one amount differ only in the literal or parameter passed as the
        ''' third argument. Keep the column reference identical in both arguments when adding a new
        ''' pair.
        ''' </summary>
        Public ReadOnly Property IVAFEE_Cred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_CredColumn), dt760_032.IVAFEE_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVAFEE_Rimb() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_RimbColumn), dt760_032.IVAFEE_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVAFEE_RimbColumn), Value, dt760_032.IVAFEE_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Rimb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_RimbColumn), dt760_032.IVAFEE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVAFEE_Comp() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_CompColumn), dt760_032.IVAFEE_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVAFEE_CompColumn), Value, dt760_032.IVAFEE_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Comp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_CompColumn), dt760_032.IVAFEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IVAFEE_Ecc and I_Ecc are separate columns, so writing one leaves the other as it was.
        ''' </summary>
        Public Property IVAFEE_Ecc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_EccColumn), dt760_032.IVAFEE_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVAFEE_EccColumn), Value, dt760_032.IVAFEE_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEE_Ecc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVAFEE_EccColumn), dt760_032.IVAFEE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IVIEE repeats the same five amounts on bridator own columns. A setter here never touches the
        ''' matching IVAFEE column.
        ''' </summary>
        Public Property IVIEE_Deb() As System.Int64
            Get
                ' In each IVIEE property, all three column references name the same dt760_032
                ' column. A pasted block that mixes in an IVAFEE column would read or write the
                ' wrong amount with no compile error.
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_DebColumn), dt760_032.IVIEE_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVIEE_DebColumn), Value, dt760_032.IVIEE_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEE_Deb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_DebColumn), dt760_032.IVIEE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVIEE_Cred() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_CredColumn), dt760_032.IVIEE_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVIEE_CredColumn), Value, dt760_032.IVIEE_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEE_Cred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_CredColumn), dt760_032.IVIEE_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVIEE_Rimb() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_RimbColumn), dt760_032.IVIEE_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVIEE_RimbColumn), Value, dt760_032.IVIEE_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEE_Rimb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_RimbColumn), dt760_032.IVIEE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVIEE_Comp() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_CompColumn), dt760_032.IVIEE_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVIEE_CompColumn), Value, dt760_032.IVIEE_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEE_Comp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_CompColumn), dt760_032.IVIEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IVIEE_Ecc is the last of the five IVIEE pairs, and it follows the same shape as its
        ''' IVAFEE counterpart.
        ''' </summary>
        Public Property IVIEE_Ecc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_EccColumn), dt760_032.IVIEE_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.IVIEE_EccColumn), Value, dt760_032.IVIEE_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEE_Ecc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.IVIEE_EccColumn), dt760_032.IVIEE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The T2S group has seven read-write and flagged pairs (Deb, Rimb, Comp, Ecc, CredTra,
        ''' Cred, DI) plus the single T2S_ImpDebito, and each is bound only to its own column.
        ''' </summary>
        Public Property T2S_Deb() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_DebColumn), dt760_032.T2S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' Setting T2S_Deb writes only T2S_DebColumn. Nothing here derives or updates
                ' T2S_ImpDebito, so keeping the two consistent is up to the caller.
                MyBase.SetField(Me.Item(dt760_032.T2S_DebColumn), Value, dt760_032.T2S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2S_Deb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_DebColumn), dt760_032.T2S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2S_Rimb() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_RimbColumn), dt760_032.T2S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_RimbColumn), Value, dt760_032.T2S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2S_Rimb(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_RimbColumn), dt760_032.T2S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2S_Comp() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CompColumn), dt760_032.T2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_CompColumn), Value, dt760_032.T2S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2S_Comp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CompColumn), dt760_032.T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2S_Ecc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_EccColumn), dt760_032.T2S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_EccColumn), Value, dt760_032.T2S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2S_Ecc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_EccColumn), dt760_032.T2S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T2S_CredTra and T2S_Cred are distinct columns. Assigning T2S_Cred = 250 passes 250 only
        ''' with the T2S_Cred cell and name, so T2S_CredTra reads back unchanged.
        ''' </summary>
        Public Property T2S_CredTra() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CredTraColumn), dt760_032.T2S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_CredTraColumn), Value, dt760_032.T2S_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is read-only input for this column, just as for the other amounts, and it never
        ''' affects what the setter stores.
        ''' </summary>
        Public ReadOnly Property T2S_CredTra(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CredTraColumn), dt760_032.T2S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property T2S_Cred() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CredColumn), dt760_032.T2S_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_CredColumn), Value, dt760_032.T2S_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T2S_Cred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_CredColumn), dt760_032.T2S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T2S_DI is the last flagged pair in the row, and its getter and setter use T2S_DIColumn
        ''' for both the cell and the name.
        ''' </summary>
        Public Property T2S_DI() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_DIColumn), dt760_032.T2S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me.Item(dt760_032.T2S_DIColumn), Value, dt760_032.T2S_DIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here gives the same call as the parameterless getter above. Passing True
        ''' routes the same stored cell through GetFieldlong with the other flag.
        ''' </summary>
        Public ReadOnly Property T2S_DI(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_DIColumn), dt760_032.T2S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T2S_ImpDebito can be read and written but has no bolNegative overload. Bridator getter always
        ''' passes False, so callers cannot ask for other sign handling on this amount.
        ''' </summary>
        Public Property T2S_ImpDebito() As System.Int64
            Get
                ' Because there is no overload, a call written as T2S_ImpDebito(True) would not
                ' match this property the way it does for the other amounts.
                Return MyBase.GetFieldlong(Me.Item(dt760_032.T2S_ImpDebitoColumn), dt760_032.T2S_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The write path matches the other setters: the cell, the value and the column
                ' name go to SetField, which decides how the value is stored.
                MyBase.SetField(Me.Item(dt760_032.T2S_ImpDebitoColumn), Value, dt760_032.T2S_ImpDebitoColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
