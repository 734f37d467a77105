' Exposes the numeric fields of a _760_034 data row as typed Long properties, each bound to one
' column object taken from dt760_034. Every read goes through the inherited GetFieldlong, which
' receives the raw cell fetched by that column object, the column's name and a Boolean flag. Every
' write goes through the inherited generic SetField(Of Long), which receives the current cell, the
' new value and the column name. Most fields come in pairs: a read/write property whose getter
' always passes False as the flag, and a read-only overload that takes the flag from the caller.
' No property keeps state of its own, so the row's cells are the only storage.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' M_Comp has only this flagged read-only accessor in this class, and no setter here writes
        ''' the M_Comp column. A caller must always supply the flag, even when it wants False.
        ''' </summary>
        Public ReadOnly Property M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched by passing the DataColumn object to the row indexer rather
                ' than the column's name. The name string travels separately as the second
                ' argument to GetFieldlong, next to the value it describes.
                Return GetFieldlong(Me(Me.dt760_034.M_CompColumn), dt760_034.M_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain form of Q2S_Comp. Reading it gives the same result as reading
        ''' Q2S_Comp(False), because both getters make the identical GetFieldlong call except for
        ''' that flag, and here it is fixed at False.
        ''' </summary>
        Public Property Q2S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q2S_CompColumn), dt760_034.Q2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value is passed first and the new value second. SetField
                ' therefore sees the old value, the new value and the column name together, and
                ' this setter never assigns the cell directly.
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q2S_CompColumn), value, dt760_034.Q2S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload is chosen by argument count. Q2S_Comp with one Boolean argument binds here,
        ''' and with no argument it binds to the read/write property above. Only this form can call
        ''' GetFieldlong with True for the Q2S column.
        ''' </summary>
        Public ReadOnly Property Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q2S_CompColumn), dt760_034.Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3S, Q3BS, Q4AS, Q4BS, Q5S and Q6AS repeat the Q2S pattern. Each passes only its own
        ''' column object and column name, so editing one pair leaves the other columns' accessors
        ''' untouched.
        ''' </summary>
        Public Property Q3S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q3S_CompColumn), dt760_034.Q3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' For example, assigning Q3S_Comp = 5 passes the Q3S cell, the Long 5 and the Q3S
                ' column name to SetField(Of Long). The type argument fixes the written value as
                ' Long.
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q3S_CompColumn), value, dt760_034.Q3S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q3S_CompColumn), dt760_034.Q3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q3BS is a column separate from Q3S. Its getter and setter use Q3BS_CompColumn only, and
        ''' nothing in this class combines the two values.
        ''' </summary>
        Public Property Q3BS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q3BS_CompColumn), dt760_034.Q3BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q3BS_CompColumn), value, dt760_034.Q3BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q3BS_CompColumn), dt760_034.Q3BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q4AS and Q4BS are distinct columns, each with its own plain and flagged accessors.
        ''' Reading one never reads the other.
        ''' </summary>
        Public Property Q4AS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q4AS_CompColumn), dt760_034.Q4AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q4AS_CompColumn), value, dt760_034.Q4AS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q4AS_CompColumn), dt760_034.Q4AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4BS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q4BS_CompColumn), dt760_034.Q4BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q4BS_CompColumn), value, dt760_034.Q4BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q4BS_CompColumn), dt760_034.Q4BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q5S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q5S_CompColumn), dt760_034.Q5S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q5S_CompColumn), value, dt760_034.Q5S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of Q5S. Its result can differ from the plain Q5S_Comp getter
        ''' only through the flag, since both pass the same cell and the same column name.
        ''' </summary>
        Public ReadOnly Property Q5S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q5S_CompColumn), dt760_034.Q5S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q6AS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6AS_CompColumn), dt760_034.Q6AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q6AS_CompColumn), value, dt760_034.Q6AS_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last single-column Q6 field before the three-way Q6BS split that follows.
        ''' </summary>
        Public ReadOnly Property Q6AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6AS_CompColumn), dt760_034.Q6AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Att, Cre and Alt are three separate columns under Q6BS. Each is read and written on bridator
        ''' own, and nothing in this class adds them together.
        ''' </summary>
        Public Property Q6BS_Att_S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), dt760_034.Q6BS_Att_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), value, dt760_034.Q6BS_Att_S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each of Att, Cre and Alt has its own flagged read-only overload that forwards the
        ''' caller's flag for that column alone. A caller wanting the same flag on all three must
        ''' pass it three times.
        ''' </summary>
        Public ReadOnly Property Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), dt760_034.Q6BS_Att_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q6BS_Cre_S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), dt760_034.Q6BS_Cre_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), value, dt760_034.Q6BS_Cre_S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Cre accessors mirror the Att ones exactly, changing only Q6BS_Cre_S_CompColumn and
        ''' its name.
        ''' </summary>
        Public ReadOnly Property Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), dt760_034.Q6BS_Cre_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q6BS_Alt_S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), dt760_034.Q6BS_Alt_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing Alt goes through the same SetField(Of Long) call as the other setters
                ' and changes only the Alt column.
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), value, dt760_034.Q6BS_Alt_S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), dt760_034.Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q9S through Q14S resume the paired pattern. Each plain getter fixes the flag at False,
        ''' and each Boolean overload forwards it.
        ''' </summary>
        Public Property Q9S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q9S_CompColumn), dt760_034.Q9S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q9S_CompColumn), value, dt760_034.Q9S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q9S_CompColumn), dt760_034.Q9S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q10S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q10S_CompColumn), dt760_034.Q10S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q10S_CompColumn), value, dt760_034.Q10S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q10S_Comp(True) and Q10S_Comp(False) hand GetFieldlong the same Q10S cell and column
        ''' name, so only the third argument differs between the two calls.
        ''' </summary>
        Public ReadOnly Property Q10S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q10S_CompColumn), dt760_034.Q10S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q11AS_CompColumn), dt760_034.Q11AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q11AS_CompColumn), value, dt760_034.Q11AS_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q11AS and Q11BS are two independent columns, not parts of one value. Each overload reads
        ''' only its own column.
        ''' </summary>
        Public ReadOnly Property Q11AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q11AS_CompColumn), dt760_034.Q11AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q11BS_CompColumn), dt760_034.Q11BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q11BS_CompColumn), value, dt760_034.Q11BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q11BS_CompColumn), dt760_034.Q11BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q12S_CompColumn), dt760_034.Q12S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q12S_CompColumn), value, dt760_034.Q12S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter reads the Q12S column through the same three-argument GetFieldlong call used
        ''' throughout, with the caller's flag in third place.
        ''' </summary>
        Public ReadOnly Property Q12S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q12S_CompColumn), dt760_034.Q12S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q13S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q13S_CompColumn), dt760_034.Q13S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q13S_CompColumn), value, dt760_034.Q13S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged Q13S read follows the same shape as every other flagged overload in this
        ''' class.
        ''' </summary>
        Public ReadOnly Property Q13S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q13S_CompColumn), dt760_034.Q13S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q14S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q14S_CompColumn), dt760_034.Q14S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q14S_CompColumn), value, dt760_034.Q14S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flagged overload in the class. The field after it has none.
        ''' </summary>
        Public ReadOnly Property Q14S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q14S_CompColumn), dt760_034.Q14S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q17TerrS_Comp comes only in the read/write form, so its reads always pass False to
        ''' GetFieldlong. Callers cannot choose the flag for this column the way they can for the
        ''' Q-fields above.
        ''' </summary>
        Public Property Q17TerrS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q17TerrS_CompColumn), dt760_034.Q17TerrS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter matches the others, passing the current Q17TerrS cell, the new Long
                ' and the column name to SetField(Of Long).
                Call Me.SetField(Of Long)(Me(Me.dt760_034.Q17TerrS_CompColumn), value, dt760_034.Q17TerrS_CompColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
