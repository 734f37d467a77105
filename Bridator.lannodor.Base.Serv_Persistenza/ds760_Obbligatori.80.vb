' Exposes the cells of one table row as typed Long properties, each bound to one column reached
' through dt760_032. Every column gets a read/write property and a read-only overload that takes a
' Boolean flag. Both getters go through the base row's GetFieldlong, passing the raw cell content
' and the column name. The setter goes through SetField with that same cell and name. Nothing is
' cached here: every read and write goes straight to the row, so the properties can be used in any
' order.
Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False, so reading Q3E_Comp makes exactly the same
        ''' call as Q3E_Comp(False) on the overload below. Callers pick the overload only to supply
        ''' True.
        ''' </summary>
        Public Overloads Property Q3E_Comp() As Long
            Get
                ' Me(column) fetches the cell through the DataRow indexer, so GetFieldlong gets
                ' the stored content as it is, not a converted Long. Turning it into a Long,
                ' including whatever is done with an empty cell, happens inside that method.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3E_CompColumn), Me.dt760_032.Q3E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current content, the new value and the column name.
                ' For example, assigning 500 passes the present Q3E_Comp content, 500 and the name
                ' of Q3E_CompColumn. Whether and how the cell changes is decided inside SetField.
                Me.SetField(Me(Me.dt760_032.Q3E_CompColumn), Value, Me.dt760_032.Q3E_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag goes unchanged to GetFieldlong, which alone decides bridator effect. This overload
        ''' adds no handling of bridator own and has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property Q3E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Each call names the column twice: once to fetch the cell and once for bridator name.
                ' Both must refer to the same column, or the value and the name passed with it
                ' will not match.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3E_CompColumn), Me.dt760_032.Q3E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every field from here on repeats the same pair against bridator own column. A new field needs
        ''' bridator column on the table, then both accessors, with each getter and setter pointing at
        ''' that one column.
        ''' </summary>
        Public Overloads Property Q3E_Ecc() As Long
            Get
                ' The Q3E group has only Comp and Ecc. Q4E adds Deb and Rimb, and Q12E and Q18E
                ' also carry Cred and ImpDebito, so the groups are not interchangeable.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3E_EccColumn), Me.dt760_032.Q3E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' With Option Strict Off, a caller may assign a non-integral number and it is
                ' narrowed to Long with round-half-to-even. For example, 2.5 stores as 2 and 3.5
                ' as 4, and a value beyond the Long range raises an OverflowException before
                ' SetField is reached.
                Me.SetField(Me(Me.dt760_032.Q3E_EccColumn), value, Me.dt760_032.Q3E_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the two Q3E_Ecc forms apart only by their argument list. row.Q3E_Ecc binds to
        ''' the read/write property and row.Q3E_Ecc(True) to this read-only one.
        ''' </summary>
        Public Overloads ReadOnly Property Q3E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q3E_EccColumn), Me.dt760_032.Q3E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q4E_Deb opens the four-field Q4E group. Like the others, its getter and setter address
        ''' the same column object, so a value written here is what the next read sees passed to
        ''' GetFieldlong.
        ''' </summary>
        Public Overloads Property Q4E_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_DebColumn), Me.dt760_032.Q4E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no flag parameter, so any sign handling that GetFieldlong applies
                ' on read has no counterpart on write through this class.
                Me.SetField(Me(Me.dt760_032.Q4E_DebColumn), value, Me.dt760_032.Q4E_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, code that needs to assign must use the parameterless
        ''' Q4E_Deb. Trying to assign through the flagged form does not compile.
        ''' </summary>
        Public Overloads ReadOnly Property Q4E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_DebColumn), Me.dt760_032.Q4E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q4E_Rimb() As Long
            Get
                ' Reads Q4E_RimbColumn. Q12E_Rimb and Q18E_Rimb are separate columns, so the three
                ' Rimb fields never share storage.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_RimbColumn), Me.dt760_032.Q4E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q4E_RimbColumn), value, Me.dt760_032.Q4E_RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes through untouched. Q4E_Rimb(False) and Q4E_Rimb return the same result
        ''' for the same cell.
        ''' </summary>
        Public Overloads ReadOnly Property Q4E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_RimbColumn), Me.dt760_032.Q4E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q4E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_CompColumn), Me.dt760_032.Q4E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes Q4E_CompColumn only. Q3E_Comp, Q12E_Comp and Q18E_Comp each have their
                ' own columns, and changing one leaves the others as they were.
                Me.SetField(Me(Me.dt760_032.Q4E_CompColumn), value, Me.dt760_032.Q4E_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q4E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_CompColumn), Me.dt760_032.Q4E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q4E_Ecc closes the Q4E group. Its accessors follow the same getter, setter and overload
        ''' triple as every other field in this row.
        ''' </summary>
        Public Overloads Property Q4E_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_EccColumn), Me.dt760_032.Q4E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q4E_EccColumn), value, Me.dt760_032.Q4E_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q4E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q4E_EccColumn), Me.dt760_032.Q4E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The six-field Q12E group starts here, adding Cred and ImpDebito to the Deb, Rimb, Comp
        ''' and Ecc names used above.
        ''' </summary>
        Public Overloads Property Q12E_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_DebColumn), Me.dt760_032.Q12E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores through Q12E_DebColumn. If the cell's column type cannot hold a Long, any
                ' failure comes from SetField or the DataRow, not from this property.
                Me.SetField(Me(Me.dt760_032.Q12E_DebColumn), value, Me.dt760_032.Q12E_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only flagged form for Q12E_Deb. The flag has no effect here and reaches
        ''' GetFieldlong as given.
        ''' </summary>
        Public Overloads ReadOnly Property Q12E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_DebColumn), Me.dt760_032.Q12E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q12E_Cred has no Q4E or Q3E counterpart; it appears only in the Q12E and Q18E groups.
        ''' </summary>
        Public Overloads Property Q12E_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_CredColumn), Me.dt760_032.Q12E_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q12E_CredColumn), value, Me.dt760_032.Q12E_CredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading Q12E_Cred(True) and Q12E_Cred(False) hits the same cell. Any difference between
        ''' the two results comes only from GetFieldlong's use of the flag.
        ''' </summary>
        Public Overloads ReadOnly Property Q12E_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_CredColumn), Me.dt760_032.Q12E_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q12E_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_RimbColumn), Me.dt760_032.Q12E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes Q12E_RimbColumn. The column name passed here must match the column the
                ' cell is fetched from.
                Me.SetField(Me(Me.dt760_032.Q12E_RimbColumn), value, Me.dt760_032.Q12E_RimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q12E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_RimbColumn), Me.dt760_032.Q12E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q12E_Comp is stored independently of the Q4E_Comp and Q18E_Comp columns with the same
        ''' suffix.
        ''' </summary>
        Public Overloads Property Q12E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_CompColumn), Me.dt760_032.Q12E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q12E_CompColumn), value, Me.dt760_032.Q12E_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q12E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_CompColumn), Me.dt760_032.Q12E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpDebito exists only in the Q12E and Q18E groups. Its column is reached as
        ''' Q12E_ImpDebitoColumn on dt760_032.
        ''' </summary>
        Public Overloads Property Q12E_ImpDebito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_ImpDebitoColumn), Me.dt760_032.Q12E_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assignments land in Q12E_ImpDebitoColumn. For example, setting 1200 here leaves
                ' Q18E_ImpDebito unchanged.
                Me.SetField(Me(Me.dt760_032.Q12E_ImpDebitoColumn), value, Me.dt760_032.Q12E_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q12E_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_ImpDebitoColumn), Me.dt760_032.Q12E_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q12E_Ecc is the last of the six Q12E fields; the Q18E group below follows it.
        ''' </summary>
        Public Overloads Property Q12E_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_EccColumn), Me.dt760_032.Q12E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q12E_EccColumn), value, Me.dt760_032.Q12E_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every flagged overload, this form has no setter, so writing Q12E_Ecc always goes
        ''' through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property Q12E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q12E_EccColumn), Me.dt760_032.Q12E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This section mirrors Q12E field for field, each accessor bound to bridator own Q18E column.
        ''' </summary>
        Public Overloads Property Q18E_Deb() As Long
            Get
                ' Reads Q18E_DebColumn. A copied accessor that kept a Q12E column reference here
                ' would read Q12E data under a Q18E name.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_DebColumn), Me.dt760_032.Q18E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_DebColumn), value, Me.dt760_032.Q18E_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged form for Q18E_Deb forwards the Boolean to GetFieldlong without inspecting
        ''' it.
        ''' </summary>
        Public Overloads ReadOnly Property Q18E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_DebColumn), Me.dt760_032.Q18E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Cred pairs with Q12E_Cred above, but the two are backed by different columns.
        ''' </summary>
        Public Overloads Property Q18E_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_CredColumn), Me.dt760_032.Q18E_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_CredColumn), value, Me.dt760_032.Q18E_CredColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q18E_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_CredColumn), Me.dt760_032.Q18E_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Rimb is read and written through Q18E_RimbColumn alone.
        ''' </summary>
        Public Overloads Property Q18E_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_RimbColumn), Me.dt760_032.Q18E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_RimbColumn), value, Me.dt760_032.Q18E_RimbColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q18E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_RimbColumn), Me.dt760_032.Q18E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Comp mirrors Q12E_Comp and is bound to its own Q18E_CompColumn.
        ''' </summary>
        Public Overloads Property Q18E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_CompColumn), Me.dt760_032.Q18E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_CompColumn), value, Me.dt760_032.Q18E_CompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q18E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_CompColumn), Me.dt760_032.Q18E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_ImpDebito is the Q18E counterpart of Q12E_ImpDebito. Values written to one are not
        ''' seen through the other.
        ''' </summary>
        Public Overloads Property Q18E_ImpDebito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_ImpDebitoColumn), Me.dt760_032.Q18E_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_ImpDebitoColumn), value, Me.dt760_032.Q18E_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q18E_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_ImpDebitoColumn), Me.dt760_032.Q18E_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18E_Ecc is the final field of the row. A new field appended after it needs the same
        ''' read/write property and flagged overload pair.
        ''' </summary>
        Public Overloads Property Q18E_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_EccColumn), Me.dt760_032.Q18E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_032.Q18E_EccColumn), value, Me.dt760_032.Q18E_EccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q18E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flagged getter. It forwards bolNegative to GetFieldlong exactly
                ' as the earlier overloads do.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18E_EccColumn), Me.dt760_032.Q18E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
