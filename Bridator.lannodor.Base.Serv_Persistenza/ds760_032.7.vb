' Exposes the columns of one dataset row as Long-typed properties, routing every read through
' GetFieldlong and every write through SetField from the row's base class. Each accessor looks up
' its column object on the row's table reference dt760_032. It passes the cell's current value,
' read with the row's default indexer, along with that column's name. Most fields come as a pair:
' a read-write form that always gives GetFieldlong the flag False, and a read-only overload that
' forwards the caller's bolNegative flag. No accessor keeps state of its own, so calls can run in
' any order, but the row's table must expose every column named here.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Reads pass False as the third argument, so Row.Q6BS_Alt_S_Ecc and
        ''' Row.Q6BS_Alt_S_Ecc(False) reach GetFieldlong with identical arguments and differ only in
        ''' that this form can also be assigned.
        ''' </summary>
        Public Property Q6BS_Alt_S_Ecc() As Long
            Get
                ' The column object is fetched from dt760_032 twice, once to index the row and
                ' once for its name. Both uses must name the same column, or GetFieldlong would
                ' receive one column's value labelled with another column's name.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q6BS_Alt_S_EccColumn), Me.dt760_032.Q6BS_Alt_S_EccColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the cell's current value ahead of the new one, so it sees the
                ' old value, the new value and the column name together. The property itself never
                ' writes the cell directly.
                Me.SetField(Me(Me.dt760_032.Q6BS_Alt_S_EccColumn), Value, Me.dt760_032.Q6BS_Alt_S_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows a property to be overloaded by bridator parameters. Row.Q6BS_Alt_S_Ecc resolves to
        ''' the read-write form above, and Row.Q6BS_Alt_S_Ecc(True) resolves to this one. Because
        ''' this form is ReadOnly, a value can only be assigned through the form without an
        ''' argument.
        ''' </summary>
        Public ReadOnly Property Q6BS_Alt_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' Only this third argument differs from the plain getter. The cell and the name
                ' passed are the same, so any difference between the two forms' results comes from
                ' GetFieldlong alone.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q6BS_Alt_S_EccColumn), Me.dt760_032.Q6BS_Alt_S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This field follows the same pair pattern as Q6BS_Alt_S_Ecc. When adding a field, both
        ''' forms must name the same Column property on dt760_032, otherwise the overload would read
        ''' a different cell from the one the setter writes.
        ''' </summary>
        Public Property Q6BS_Alt_S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q6BS_Alt_S_CredTraColumn), Me.dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName, False)
            End Get
            Set
                ' Because Option Strict is Off, a caller may assign a Double here. It converts to
                ' Long with round-half-to-even before SetField runs, so 2.5 arrives as 2 and 3.5
                ' as 4, and a value beyond the Long range raises an OverflowException at the
                ' assignment.
                Me.SetField(Me(Me.dt760_032.Q6BS_Alt_S_CredTraColumn), Value, Me.dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q6BS_Alt_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload forwards bolNegative unchanged, so Row.Q6BS_Alt_S_CredTra(False)
                ' reaches GetFieldlong with exactly the arguments the plain getter uses.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q6BS_Alt_S_CredTraColumn), Me.dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Q9S_ fields repeat the pattern with their own columns on dt760_032. Each accessor
        ''' fetches its column again on every call, so nothing here caches a value between reads.
        ''' </summary>
        Public Property Q9S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_DebColumn), Me.dt760_032.Q9S_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q9S_DebColumn), Value, Me.dt760_032.Q9S_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q9S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The name comes from ColumnName at call time, so renaming Q9S_DebColumn in the
                ' table changes the name GetFieldlong receives without any edit here.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_DebColumn), Me.dt760_032.Q9S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q9S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_RimbColumn), Me.dt760_032.Q9S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q9S_RimbColumn), Value, Me.dt760_032.Q9S_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q9S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_RimbColumn), Me.dt760_032.Q9S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q9S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_CompColumn), Me.dt760_032.Q9S_CompColumn.ColumnName, False)
            End Get
            Set
                ' Q9S_Comp writes and reads through the same Q9S_CompColumn object. The getter
                ' above and the overload below must keep pointing at it, or a set followed by a
                ' read would touch two different cells.
                Me.SetField(Me(Me.dt760_032.Q9S_CompColumn), Value, Me.dt760_032.Q9S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q9S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_CompColumn), Me.dt760_032.Q9S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q9S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_EccColumn), Me.dt760_032.Q9S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q9S_EccColumn), Value, Me.dt760_032.Q9S_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q9S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_EccColumn), Me.dt760_032.Q9S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q9S_CredTra keeps both forms, while Q11S_CredTra further down has only the read-write
        ''' one. Code that calls the flagged form must therefore be checked field by field.
        ''' </summary>
        Public Property Q9S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_CredTraColumn), Me.dt760_032.Q9S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q9S_CredTraColumn), Value, Me.dt760_032.Q9S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q9S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q9S_CredTraColumn), Me.dt760_032.Q9S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here the Q10S_ fields follow the same getter, setter and overload shape. Only the
        ''' column property on dt760_032 changes between them.
        ''' </summary>
        Public Property Q10S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_DebColumn), Me.dt760_032.Q10S_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_DebColumn), Value, Me.dt760_032.Q10S_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_DebColumn), Me.dt760_032.Q10S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q10S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_RimbColumn), Me.dt760_032.Q10S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_RimbColumn), Value, Me.dt760_032.Q10S_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_RimbColumn), Me.dt760_032.Q10S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q10S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_CompColumn), Me.dt760_032.Q10S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_CompColumn), Value, Me.dt760_032.Q10S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_CompColumn), Me.dt760_032.Q10S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q10S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_EccColumn), Me.dt760_032.Q10S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_EccColumn), Value, Me.dt760_032.Q10S_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_EccColumn), Me.dt760_032.Q10S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q10S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_CredTraColumn), Me.dt760_032.Q10S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_CredTraColumn), Value, Me.dt760_032.Q10S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_CredTraColumn), Me.dt760_032.Q10S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q10S_DiCuiRQ42 is an extra field in the Q10S_ group beside Deb, Rimb, Comp, Ecc and
        ''' CredTra, and it keeps the same two accessor forms.
        ''' </summary>
        Public Property Q10S_DiCuiRQ42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_DiCuiRQ42Column), Me.dt760_032.Q10S_DiCuiRQ42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q10S_DiCuiRQ42Column), Value, Me.dt760_032.Q10S_DiCuiRQ42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q10S_DiCuiRQ42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q10S_DiCuiRQ42Column), Me.dt760_032.Q10S_DiCuiRQ42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Q11S_ group adds a Cred field, absent from the Q9S_ and Q10S_ groups, next to Deb,
        ''' Rimb, Comp and Ecc.
        ''' </summary>
        Public Property Q11S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_DebColumn), Me.dt760_032.Q11S_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q11S_DebColumn), Value, Me.dt760_032.Q11S_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q11S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_DebColumn), Me.dt760_032.Q11S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q11S_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_CredColumn), Me.dt760_032.Q11S_CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q11S_CredColumn), Value, Me.dt760_032.Q11S_CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q11S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_CredColumn), Me.dt760_032.Q11S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q11S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_RimbColumn), Me.dt760_032.Q11S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q11S_RimbColumn), Value, Me.dt760_032.Q11S_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q11S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_RimbColumn), Me.dt760_032.Q11S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q11S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_CompColumn), Me.dt760_032.Q11S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q11S_CompColumn), Value, Me.dt760_032.Q11S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q11S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_CompColumn), Me.dt760_032.Q11S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q11S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_EccColumn), Me.dt760_032.Q11S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q11S_EccColumn), Value, Me.dt760_032.Q11S_EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flagged overload in the class; the field after it breaks the pair
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property Q11S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_EccColumn), Me.dt760_032.Q11S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This field has only the plain accessor, so bridator reads always reach GetFieldlong with the
        ''' flag False. Unlike the fields above, it has no overload that asks for negative-sign
        ''' handling.
        ''' </summary>
        Public Property Q11S_CredTra() As Long
            Get
                ' A caller needing a flagged read of this column must call GetFieldlong itself
                ' with Q11S_CredTraColumn's value and name.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q11S_CredTraColumn), Me.dt760_032.Q11S_CredTraColumn.ColumnName, False)
            End Get
            Set
                ' The setter matches the other fields, so assignments behave the same here even
                ' though reads lack the flagged form.
                Me.SetField(Me(Me.dt760_032.Q11S_CredTraColumn), Value, Me.dt760_032.Q11S_CredTraColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
