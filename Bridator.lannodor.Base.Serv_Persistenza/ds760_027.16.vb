' Gives typed Long access to the cells of one row of the 760_027 table. Every column shown is read
' through GetFieldlong and, where a setter exists, written through SetField; both helpers come
' from DataRowBase, and the DataColumn objects come from the row's dt760_027 table. Most columns
' have a pair of members: a read/write property whose getter always passes False as the flag, and
' a read-only overload that lets the caller choose the flag. Both members of a pair read the same
' cell, so a value stored through the setter is what either getter later sees. With Option Strict
' Off, implicit narrowing conversions are allowed in this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' N6_Ires is exposed here only in this read-only, flag-taking form. A caller that wants
        ''' the behaviour of the other columns' plain getters passes False, because that is the
        ''' value those getters hard-code.
        ''' </summary>
        Public ReadOnly Property N6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The first argument is the raw object returned by the DataRow indexer for that
                ' column. Any handling of a DBNull or otherwise unexpected cell value therefore
                ' happens inside GetFieldlong or in the conversion of its result, not in this
                ' property.
                Return Me.GetFieldlong(Me(Me.dt760_027.N6_IresColumn), Me.dt760_027.N6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the read/write accessor for N7_Ires and sets the shape that every later column
        ''' repeats: the getter fixes the flag at False, and the setter writes through SetField
        ''' together with the column name.
        ''' </summary>
        Public Property N7_Ires() As Long
            Get
                ' Passing the literal False makes row.N7_Ires read exactly like
                ' row.N7_Ires(False), so callers can use either form and get the same value.
                Return Me.GetFieldlong(Me(Me.dt760_027.N7_IresColumn), Me.dt760_027.N7_IresColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the current cell, the new Long and the column's name. For
                ' example, row.N7_Ires = 1200 hands 1200 to SetField for this row's N7_IresColumn
                ' cell.
                Me.SetField(Me(Me.dt760_027.N7_IresColumn), value, Me.dt760_027.N7_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overloads N7_Ires by parameter. Visual Basic picks this member when an argument is
        ''' supplied, as in row.N7_Ires(True), and the plain property otherwise; because it is
        ''' ReadOnly, it cannot be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property N7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7_IresColumn), Me.dt760_027.N7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N8_Ires through N12_Ires follow the N7_Ires shape unchanged, each bound to its own
        ''' column. Adding another column of this kind needs both the property pair and a matching
        ''' column member on dt760_027, since every accessor names that member directly.
        ''' </summary>
        Public Property N8_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8_IresColumn), Me.dt760_027.N8_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N8_IresColumn), value, Me.dt760_027.N8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same N8_Ires cell as the plain getter, and only the flag differs.
                ' With bolNegative set to False the two members return the same value.
                Return Me.GetFieldlong(Me(Me.dt760_027.N8_IresColumn), Me.dt760_027.N8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N9_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N9_IresColumn), Me.dt760_027.N9_IresColumn.ColumnName, False)
            End Get
            Set
                ' The incoming Long goes straight to SetField; this property does no range or sign
                ' check of its own before writing.
                Me.SetField(Me(Me.dt760_027.N9_IresColumn), value, Me.dt760_027.N9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N9_IresColumn), Me.dt760_027.N9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N10_IresColumn), Me.dt760_027.N10_IresColumn.ColumnName, False)
            End Get
            Set
                ' As with the other setters, the column is identified twice: once as the cell
                ' passed through the indexer and once by ColumnName. Both must come from the same
                ' N10_IresColumn member.
                Me.SetField(Me(Me.dt760_027.N10_IresColumn), value, Me.dt760_027.N10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N10_IresColumn), Me.dt760_027.N10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N11_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_IresColumn), Me.dt760_027.N11_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N11_IresColumn), value, Me.dt760_027.N11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N11_IresColumn), Me.dt760_027.N11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N12_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N12_IresColumn), Me.dt760_027.N12_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N12_IresColumn), value, Me.dt760_027.N12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N12_IresColumn), Me.dt760_027.N12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRedditi_Ires is a column in its own right. Nothing in this class adds up the numbered
        ''' properties into it, so it holds only what is assigned to it.
        ''' </summary>
        Public Property TotRedditi_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TotRedditi_IresColumn), Me.dt760_027.TotRedditi_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TotRedditi_IresColumn), value, Me.dt760_027.TotRedditi_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedditi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.TotRedditi_IresColumn), Me.dt760_027.TotRedditi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ReddMin group that starts here (DaRH, DaRS, DaRS_G, DaRS164, DaRF, DaRG) uses the
        ''' same getter, setter and flag shape as the numbered columns, each mapped one-to-one to
        ''' its own DataColumn.
        ''' </summary>
        Public Property ReddMin_DaRH_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), value, Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRS_Ires and ReddMin_DaRS_G_Ires are separate columns, so writing one leaves
        ''' the other unchanged.
        ''' </summary>
        Public Property ReddMin_DaRS_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), value, Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddMin_DaRS_G_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), value, Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS_G_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The digits in ReddMin_DaRS164_Ires are part of the property name and of its column
        ''' member; they are not an index into the row.
        ''' </summary>
        Public Property ReddMin_DaRS164_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), value, Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRS164_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddMin_DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), value, Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddMin_DaRG_Ires closes the ReddMin group, and the next pair breaks the usual suffix.
        ''' </summary>
        Public Property ReddMin_DaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), value, Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddMin_DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name ends in _Ir rather than _Ires like bridator neighbours. Bridator property name and bridator
        ''' column name must keep matching exactly, because the row and the table are reached
        ''' through separate generated members.
        ''' </summary>
        Public Property PerdNoC_DaRHPart_Ir() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), value, Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' All three accessors of this column name PerdNoC_DaRHPart_IrColumn. Renaming that member
        ''' means updating this getter, the getter above and the setter together.
        ''' </summary>
        Public ReadOnly Property PerdNoC_DaRHPart_Ir(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N13c1_Ires and the N13 columns after it (StartUp, ACE, DivSuccMan) return to the _Ires
        ''' naming and the same accessor pattern.
        ''' </summary>
        Public Property N13c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1_IresColumn), Me.dt760_027.N13c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13c1_IresColumn), value, Me.dt760_027.N13c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1_IresColumn), Me.dt760_027.N13c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUp_IresColumn), Me.dt760_027.N13StartUp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13StartUp_IresColumn), value, Me.dt760_027.N13StartUp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUp_IresColumn), Me.dt760_027.N13StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter of N13ACE_Ires touch only N13ACE_IresColumn. Reading or writing it
        ''' has no effect on any other column of the row.
        ''' </summary>
        Public Property N13ACE_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACE_IresColumn), Me.dt760_027.N13ACE_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13ACE_IresColumn), value, Me.dt760_027.N13ACE_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACE_IresColumn), Me.dt760_027.N13ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N13DivSuccMan_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccMan_IresColumn), Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13DivSuccMan_IresColumn), value, Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N13DivSuccMan_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every flag overload here, the caller's bolNegative is passed to
                ' GetFieldlong unchanged. This class never inspects or alters it.
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccMan_IresColumn), Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
