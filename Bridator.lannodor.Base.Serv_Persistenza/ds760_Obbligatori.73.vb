' Exposes the Long columns of the dt760_032 table as typed properties of the _760_032Row row,
' nested in the ds760_Obbligatori data set. Each column gets a read/write property and a read-only
' overload. The read/write getter calls GetFieldlong with the flag fixed at False, and its setter
' passes the new value to SetField(Of Long). The read-only overload passes the caller's
' bolNegative flag to the same GetFieldlong call. Every accessor reads the cell through the row's
' default indexer, keyed by the column object, so conversion and flag handling happen inside the
' DataRowBase helpers. The properties keep no state of their own.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only form with a flag: the caller's bolNegative goes unchanged to GetFieldlong,
        ''' along with the raw cell value and the column's ColumnName, so what the flag changes is
        ''' decided entirely by that helper.
        ''' </summary>
        Public ReadOnly Property Q12S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) uses the DataRow default indexer and yields the untyped cell Object.
                ' The same column object is also asked for its ColumnName, so the value and the
                ' name passed always refer to one column.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_DebColumn), dt760_032.Q12S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Parameterless read/write form: reading it is equivalent to the flagged overload with
        ''' False, so row.Q12S_Cred and row.Q12S_Cred(False) produce the same Long.
        ''' </summary>
        Public Property Q12S_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CredColumn), dt760_032.Q12S_CredColumn.ColumnName, False)
            End Get
            Set
                ' The write goes through SetField(Of Long) with the current cell, the new value
                ' and the column name, not a direct cell assignment, so whatever SetField does
                ' with them applies to every setter in this row.
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_CredColumn), value, dt760_032.Q12S_CredColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks this overload only when an argument is written. It has no setter, so
        ''' a value read with the flag cannot be written back through it.
        ''' </summary>
        Public ReadOnly Property Q12S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CredColumn), dt760_032.Q12S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as Q12S_Cred, bound to the Q12S_RimbColumn of dt760_032.
        ''' </summary>
        Public Property Q12S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_RimbColumn), dt760_032.Q12S_RimbColumn.ColumnName, False)
            End Get
            Set
                ' Example: row.Q12S_Rimb = 500 calls SetField(Of Long)(current Q12S_Rimb cell,
                ' 500, its ColumnName). A later plain read calls GetFieldlong on that cell with
                ' False.
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_RimbColumn), value, dt760_032.Q12S_RimbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False here matches the parameterless getter. Passing True is the only way to
        ''' reach GetFieldlong's other mode for this column.
        ''' </summary>
        Public ReadOnly Property Q12S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_RimbColumn), dt760_032.Q12S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q12S_CompColumn, with the flag fixed at False when reading.
        ''' </summary>
        Public Property Q12S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CompColumn), dt760_032.Q12S_CompColumn.ColumnName, False)
            End Get
            Set
                ' Assignments are typed Long, so with Option Strict Off a caller's Integer or
                ' Decimal is implicitly converted before SetField sees it. A Decimal outside the
                ' Long range raises an overflow at that conversion.
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_CompColumn), value, dt760_032.Q12S_CompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q12S_CompColumn. It shares the column lookup with the read/write form
        ''' above, so renaming the column property means changing both.
        ''' </summary>
        Public ReadOnly Property Q12S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CompColumn), dt760_032.Q12S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q12S_EccColumn.
        ''' </summary>
        Public Property Q12S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_EccColumn), dt760_032.Q12S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_EccColumn), value, dt760_032.Q12S_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q12S_EccColumn, delegating to GetFieldlong with the caller's flag.
        ''' </summary>
        Public ReadOnly Property Q12S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_EccColumn), dt760_032.Q12S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q12S_ImpDebitoColumn, following the same getter and setter
        ''' pattern.
        ''' </summary>
        Public Property Q12S_ImpDebito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_ImpDebitoColumn), dt760_032.Q12S_ImpDebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_ImpDebitoColumn), value, dt760_032.Q12S_ImpDebitoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q12S_ImpDebitoColumn.
        ''' </summary>
        Public ReadOnly Property Q12S_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_ImpDebitoColumn), dt760_032.Q12S_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q12S_CredTraColumn.
        ''' </summary>
        Public Property Q12S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CredTraColumn), dt760_032.Q12S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q12S_CredTraColumn), value, dt760_032.Q12S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q12S_CredTraColumn.
        ''' </summary>
        Public ReadOnly Property Q12S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12S_CredTraColumn), dt760_032.Q12S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Start of the Q13S group. It offers Deb, Rimb, Comp, Ecc and CredTra accessors, each
        ''' pairing a read/write property with a flagged read-only overload.
        ''' </summary>
        Public Property Q13S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_DebColumn), dt760_032.Q13S_DebColumn.ColumnName, False)
            End Get
            Set
                ' Assigning row.Q13S_Deb changes only the Q13S_DebColumn cell. Each setter touches
                ' exactly one column.
                Me.SetField(Of Long)(Me(Me.dt760_032.Q13S_DebColumn), value, dt760_032.Q13S_DebColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q13S_DebColumn.
        ''' </summary>
        Public ReadOnly Property Q13S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_DebColumn), dt760_032.Q13S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q13S_RimbColumn.
        ''' </summary>
        Public Property Q13S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_RimbColumn), dt760_032.Q13S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q13S_RimbColumn), value, dt760_032.Q13S_RimbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q13S_RimbColumn.
        ''' </summary>
        Public ReadOnly Property Q13S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_RimbColumn), dt760_032.Q13S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q13S_CompColumn.
        ''' </summary>
        Public Property Q13S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_CompColumn), dt760_032.Q13S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q13S_CompColumn), value, dt760_032.Q13S_CompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q13S_CompColumn.
        ''' </summary>
        Public ReadOnly Property Q13S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_CompColumn), dt760_032.Q13S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q13S_EccColumn.
        ''' </summary>
        Public Property Q13S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_EccColumn), dt760_032.Q13S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q13S_EccColumn), value, dt760_032.Q13S_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: row.Q13S_Ecc(True) evaluates GetFieldlong(cell of Q13S_EccColumn, that column's
        ''' ColumnName, True).
        ''' </summary>
        Public ReadOnly Property Q13S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_EccColumn), dt760_032.Q13S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q13S_CredTraColumn.
        ''' </summary>
        Public Property Q13S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_CredTraColumn), dt760_032.Q13S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q13S_CredTraColumn), value, dt760_032.Q13S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q13S_CredTraColumn.
        ''' </summary>
        Public ReadOnly Property Q13S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q13S_CredTraColumn), dt760_032.Q13S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Start of the Q14S group, with the same five accessor pairs as Q13S, bound to the Q14S
        ''' columns.
        ''' </summary>
        Public Property Q14S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_DebColumn), dt760_032.Q14S_DebColumn.ColumnName, False)
            End Get
            Set
                ' Writes only the Q14S_DebColumn cell, through SetField(Of Long).
                Me.SetField(Of Long)(Me(Me.dt760_032.Q14S_DebColumn), value, dt760_032.Q14S_DebColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q14S_DebColumn.
        ''' </summary>
        Public ReadOnly Property Q14S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_DebColumn), dt760_032.Q14S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q14S_RimbColumn.
        ''' </summary>
        Public Property Q14S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_RimbColumn), dt760_032.Q14S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q14S_RimbColumn), value, dt760_032.Q14S_RimbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q14S_RimbColumn.
        ''' </summary>
        Public ReadOnly Property Q14S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_RimbColumn), dt760_032.Q14S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Example: row.Q14S_Comp = 250 sends 250 to SetField(Of Long) for Q14S_CompColumn. Reading
        ''' row.Q14S_Comp afterwards returns whatever GetFieldlong makes of that cell with False.
        ''' </summary>
        Public Property Q14S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_CompColumn), dt760_032.Q14S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q14S_CompColumn), value, dt760_032.Q14S_CompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q14S_CompColumn.
        ''' </summary>
        Public ReadOnly Property Q14S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_CompColumn), dt760_032.Q14S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q14S_EccColumn.
        ''' </summary>
        Public Property Q14S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_EccColumn), dt760_032.Q14S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q14S_EccColumn), value, dt760_032.Q14S_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q14S_EccColumn.
        ''' </summary>
        Public ReadOnly Property Q14S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_EccColumn), dt760_032.Q14S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write accessor for Q14S_CredTraColumn.
        ''' </summary>
        Public Property Q14S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_CredTraColumn), dt760_032.Q14S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q14S_CredTraColumn), value, dt760_032.Q14S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q14S_CredTraColumn.
        ''' </summary>
        Public ReadOnly Property Q14S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q14S_CredTraColumn), dt760_032.Q14S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q17AS accessors use the same helpers and the Q17AS columns of dt760_032.
        ''' </summary>
        Public Property Q17AS_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_DebColumn), dt760_032.Q17AS_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.Q17AS_DebColumn), value, dt760_032.Q17AS_DebColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of Q17AS_DebColumn.
        ''' </summary>
        Public ReadOnly Property Q17AS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_DebColumn), dt760_032.Q17AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows hides every inherited member named Q17AS_Rimb, whatever its signature. Code
        ''' holding a _760_032Row reference reaches this property, while code typed as a base class
        ''' still reaches the inherited member.
        ''' </summary>
        Public Shadows Property Q17AS_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_RimbColumn), dt760_032.Q17AS_RimbColumn.ColumnName, False)
            End Get
            Set
                ' The setter stores through SetField(Of Long) like the others, so shadowing
                ' changes only which member callers bind to, not how the cell is written.
                Me.SetField(Of Long)(Me(Me.dt760_032.Q17AS_RimbColumn), value, dt760_032.Q17AS_RimbColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
