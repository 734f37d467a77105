' Gives typed Long access to the columns of one row of the dt760_032 table inside the
' ds760_Obbligatori data set. Every column is exposed twice: a read-write property whose getter
' calls GetFieldlong with False and whose setter calls SetField(Of Long), and a read-only overload
' that takes a Boolean and hands it unchanged to GetFieldlong. Each accessor finds its column
' object through dt760_032 and passes both the current cell value and the column name, so reads
' and writes depend only on the base-class helpers and on that table's columns. Option Strict Off
' permits implicit narrowing conversions and late binding across these calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' K_Cred, like every column here, is a pair: this parameterless property for normal reads
        ''' and writes, and the Boolean overload below for reads only. Visual Basic picks between
        ''' them by whether an argument is given.
        ''' </summary>
        Public Property K_Cred() As Long
            Get
                ' Me(column) fetches the raw cell through the DataRow indexer. GetFieldlong
                ' receives that value, the column name and False, and returns the Long, so any
                ' handling of an empty cell happens inside GetFieldlong rather than here.
                Return GetFieldlong(Me(Me.dt760_032.K_CredColumn), Me.dt760_032.K_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell value, the new Long and the column name.
                ' Nothing here checks or converts Value first, so a write goes through whatever
                ' rules SetField applies.
                Me.SetField(Of Long)(Me(Me.dt760_032.K_CredColumn), Value, Me.dt760_032.K_CredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called with False this returns exactly what the plain K_Cred getter returns, because
        ''' both end in the same GetFieldlong call with the same arguments. Only True can give a
        ''' different result.
        ''' </summary>
        Public ReadOnly Property K_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes straight to GetFieldlong. This row adds no sign logic of bridator own,
                ' so what True changes is decided there.
                Return GetFieldlong(Me(Me.dt760_032.K_CredColumn), Me.dt760_032.K_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' K_Rimb follows the same pattern against K_RimbColumn. Renaming the column in the table
        ''' must be matched in both the read-write and the read-only accessor, because each one
        ''' resolves the column on its own.
        ''' </summary>
        Public Property K_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_RimbColumn), Me.dt760_032.K_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.K_RimbColumn), Value, Me.dt760_032.K_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_RimbColumn), Me.dt760_032.K_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' K_Comp takes both the column object and the column name from K_CompColumn, so the name
        ''' passed to GetFieldlong and SetField always matches the cell being read or written.
        ''' </summary>
        Public Property K_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_CompColumn), Me.dt760_032.K_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.K_CompColumn), Value, Me.dt760_032.K_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_CompColumn), Me.dt760_032.K_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' K_Ecc has the same shape, so a write followed by a read with False goes through SetField
        ''' and then GetFieldlong on the same column.
        ''' </summary>
        Public Property K_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_EccColumn), Me.dt760_032.K_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.K_EccColumn), Value, Me.dt760_032.K_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_EccColumn), Me.dt760_032.K_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' K_CredTra closes the K group, which has Cred, Rimb, Comp, Ecc and CredTra but no Deb
        ''' column.
        ''' </summary>
        Public Property K_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_CredTraColumn), Me.dt760_032.K_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.K_CredTraColumn), Value, Me.dt760_032.K_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.K_CredTraColumn), Me.dt760_032.K_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q group has only Deb, Rimb and Ecc, while the Q2S and Q3S groups each have Deb,
        ''' Rimb, Comp, Ecc and CredTra. Adding a column means adding both accessors and the
        ''' matching column on dt760_032.
        ''' </summary>
        Public Property Q_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_DebColumn), Me.dt760_032.Q_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q_DebColumn), Value, Me.dt760_032.Q_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q_Deb(True) and Q_Deb(False) read the cell the same way and differ only through the flag
        ''' given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_DebColumn), Me.dt760_032.Q_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_Rimb reads and writes Q_RimbColumn. Its getter always passes False, so code that needs
        ''' the other form of the value must call the overload below.
        ''' </summary>
        Public Property Q_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_RimbColumn), Me.dt760_032.Q_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q_RimbColumn), Value, Me.dt760_032.Q_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_RimbColumn), Me.dt760_032.Q_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_Ecc is the last member of the Q group. Its setter takes any Long and leaves checking
        ''' to SetField.
        ''' </summary>
        Public Property Q_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_EccColumn), Me.dt760_032.Q_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q_EccColumn), Value, Me.dt760_032.Q_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q_EccColumn), Me.dt760_032.Q_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q2S_Deb starts the Q2S group, whose five columns match the Q3S group one for one with
        ''' the same getter and setter shape.
        ''' </summary>
        Public Property Q2S_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_DebColumn), Me.dt760_032.Q2S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q2S_DebColumn), Value, Me.dt760_032.Q2S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_DebColumn), Me.dt760_032.Q2S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q2S_Rimb looks up dt760_032 twice per call, once for the column object and once for its
        ''' name. Both must refer to Q2S_RimbColumn for the cell and the name to agree.
        ''' </summary>
        Public Property Q2S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_RimbColumn), Me.dt760_032.Q2S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q2S_RimbColumn), Value, Me.dt760_032.Q2S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_RimbColumn), Me.dt760_032.Q2S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q2S_Comp has the same pair of accessors. The read-only one cannot be assigned to, since
        ''' it has only a Get block.
        ''' </summary>
        Public Property Q2S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_CompColumn), Me.dt760_032.Q2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q2S_CompColumn), Value, Me.dt760_032.Q2S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_CompColumn), Me.dt760_032.Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q2S_Ecc passes False from the parameterless getter, so K_Ecc, Q_Ecc, Q2S_Ecc and Q3S_Ecc
        ''' are all read the same way unless the overload is used.
        ''' </summary>
        Public Property Q2S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_EccColumn), Me.dt760_032.Q2S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q2S_EccColumn), Value, Me.dt760_032.Q2S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_EccColumn), Me.dt760_032.Q2S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q2S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_CredTraColumn), Me.dt760_032.Q2S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q2S_CredTraColumn), Value, Me.dt760_032.Q2S_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q2S_CredTra(bolNegative) is read-only. To change the cell, assign through the
        ''' parameterless Q2S_CredTra.
        ''' </summary>
        Public ReadOnly Property Q2S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q2S_CredTraColumn), Me.dt760_032.Q2S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3S_Deb begins the Q3S group. It has the same column set as Q2S, each backed by its own
        ''' Q3S column on dt760_032.
        ''' </summary>
        Public Property Q3S_Deb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_DebColumn), Me.dt760_032.Q3S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q3S_DebColumn), Value, Me.dt760_032.Q3S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_DebColumn), Me.dt760_032.Q3S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3S_Rimb reads through GetFieldlong and writes through SetField(Of Long), like every
        ''' column in this row.
        ''' </summary>
        Public Property Q3S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_RimbColumn), Me.dt760_032.Q3S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q3S_RimbColumn), Value, Me.dt760_032.Q3S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_RimbColumn), Me.dt760_032.Q3S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q3S_Comp uses only Q3S_CompColumn and no other cell, so it never affects the value of
        ''' another column.
        ''' </summary>
        Public Property Q3S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_CompColumn), Me.dt760_032.Q3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q3S_CompColumn), Value, Me.dt760_032.Q3S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_CompColumn), Me.dt760_032.Q3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3S_Ecc follows the same sequence: look up the column, read the cell, then pass the
        ''' value and name to the helper.
        ''' </summary>
        Public Property Q3S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_EccColumn), Me.dt760_032.Q3S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q3S_EccColumn), Value, Me.dt760_032.Q3S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_EccColumn), Me.dt760_032.Q3S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3S_CredTra is the last column of the Q3S group and of this row class.
        ''' </summary>
        Public Property Q3S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_CredTraColumn), Me.dt760_032.Q3S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Q3S_CredTraColumn), Value, Me.dt760_032.Q3S_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every overload here, the Boolean is passed through unchanged. For example,
        ''' Q3S_CredTra(False) equals Q3S_CredTra.
        ''' </summary>
        Public ReadOnly Property Q3S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q3S_CredTraColumn), Me.dt760_032.Q3S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
