' Exposes the D3 through D6 columns of one row of the BIL_006 table as typed Long properties on
' the row class nested in dsTraBIL_Dichiarazione. Every getter fetches the cell through Item with
' a column object from the row's dtBIL_006 member, then passes it to the inherited GetFieldlong
' together with that column's name and a Boolean flag. Every setter passes the same cell, the new
' value and the column name to the inherited SetField. A parameterless property and its overload
' with a flag read the same column and differ only in the flag they forward, so conversion and
' sign handling live in DataRowBase rather than here.
Imports System
Imports System.Data
Imports System.runtime.serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' D3 opens the first per-year group. Each group has the amount, bridator change (Var) and the
        ''' parts due within one year (Entro), after one year (Oltre) and after five years (Oltre5).
        ''' Each of these is a Long read-write property plus a read-only overload taking the sign
        ''' flag.
        ''' </summary>
        Public Property D3() As Long
            Get
                ' The plain getter always passes False, so D3 returns exactly what D3(False)
                ' returns; both read the D3Column cell and report the same column name.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D3Column), Me.dtBIL_006.D3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only this parameterless form can be assigned. The current cell and the column
                ' name travel with the value, so what SetField does with the old value is decided
                ' in DataRowBase, not in this property.
                Me.SetField(Me.Item(Me.dtBIL_006.D3Column), Value, Me.dtBIL_006.D3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic overloads properties by parameter list, so D3 and D3(flag) can coexist.
        ''' This one is ReadOnly, so row.D3(True) = 5 does not compile, and a write must be row.D3 =
        ''' 5.
        ''' </summary>
        Public ReadOnly Property D3(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged. This line is the only path by which a
                ' caller's choice of flag reaches GetFieldlong for the D3 column.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D3Column), Me.dtBIL_006.D3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Var columns use the same pairing. VarD3 equals VarD3(False), and writes go through the
        ''' parameterless setter only.
        ''' </summary>
        Public Property VarD3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD3Column), Me.dtBIL_006.VarD3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.VarD3Column), Value, Me.dtBIL_006.VarD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD3Column), Me.dtBIL_006.VarD3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Entro, Oltre and Oltre5 values are separate cells. No property here derives one from
        ''' another or checks that the parts add up to the amount.
        ''' </summary>
        Public Property EntroD3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD3Column), Me.dtBIL_006.EntroD3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.EntroD3Column), Value, Me.dtBIL_006.EntroD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EntroD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD3Column), Me.dtBIL_006.EntroD3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each setter passes only its own column to SetField. Setting OltreD3 therefore never
        ''' touches EntroD3 or Oltre5D3 in this code.
        ''' </summary>
        Public Property OltreD3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD3Column), Me.dtBIL_006.OltreD3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.OltreD3Column), Value, Me.dtBIL_006.OltreD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OltreD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD3Column), Me.dtBIL_006.OltreD3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oltre5D3 closes the D3 group. Every accessor names its column twice, once in Item and
        ''' once for ColumnName, and both must refer to the same column.
        ''' </summary>
        Public Property Oltre5D3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D3Column), Me.dtBIL_006.Oltre5D3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Oltre5D3Column), Value, Me.dtBIL_006.Oltre5D3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oltre5D3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D3Column), Me.dtBIL_006.Oltre5D3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The D4 group repeats the D3 pattern. When copying a block, change both column references
        ''' together: a mismatch such as Item(D4Column) with D3Column.ColumnName would read one cell
        ''' but report the other column's name.
        ''' </summary>
        Public Property D4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D4Column), Me.dtBIL_006.D4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.D4Column), Value, Me.dtBIL_006.D4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D4Column), Me.dtBIL_006.D4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarD4 follows the same getter and setter pairing, with the plain getter fixed to False.
        ''' </summary>
        Public Property VarD4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD4Column), Me.dtBIL_006.VarD4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.VarD4Column), Value, Me.dtBIL_006.VarD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD4Column), Me.dtBIL_006.VarD4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EntroD4 reads and writes its own column. For example, EntroD4 = 100 stores 100 through
        ''' SetField, and a later EntroD4 reads that cell back through GetFieldlong with the flag
        ''' False.
        ''' </summary>
        Public Property EntroD4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD4Column), Me.dtBIL_006.EntroD4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.EntroD4Column), Value, Me.dtBIL_006.EntroD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EntroD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD4Column), Me.dtBIL_006.EntroD4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag overload of OltreD4 below reads the same cell as this property.
        ''' </summary>
        Public Property OltreD4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD4Column), Me.dtBIL_006.OltreD4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.OltreD4Column), Value, Me.dtBIL_006.OltreD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OltreD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD4Column), Me.dtBIL_006.OltreD4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oltre5D4 ends the D4 group. As in the other groups, the flag overload is read-only.
        ''' </summary>
        Public Property Oltre5D4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D4Column), Me.dtBIL_006.Oltre5D4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Oltre5D4Column), Value, Me.dtBIL_006.Oltre5D4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oltre5D4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D4Column), Me.dtBIL_006.Oltre5D4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The D5 group starts here with the same five columns and the same two accessors per
        ''' column.
        ''' </summary>
        Public Property D5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D5Column), Me.dtBIL_006.D5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.D5Column), Value, Me.dtBIL_006.D5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D5Column), Me.dtBIL_006.D5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarD5 is an independent cell. It is not computed from D5 and D4 by these properties.
        ''' </summary>
        Public Property VarD5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD5Column), Me.dtBIL_006.VarD5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.VarD5Column), Value, Me.dtBIL_006.VarD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD5Column), Me.dtBIL_006.VarD5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EntroD5, like the other columns, is located through dtBIL_006 on each access rather than
        ''' through a cached column reference.
        ''' </summary>
        Public Property EntroD5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD5Column), Me.dtBIL_006.EntroD5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.EntroD5Column), Value, Me.dtBIL_006.EntroD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EntroD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD5Column), Me.dtBIL_006.EntroD5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' OltreD5 keeps the same pattern; the blank lines around it do not change the grouping.
        ''' </summary>
        Public Property OltreD5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD5Column), Me.dtBIL_006.OltreD5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.OltreD5Column), Value, Me.dtBIL_006.OltreD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OltreD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.OltreD5Column), Me.dtBIL_006.OltreD5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Oltre5D5 is the last column of the D5 group. Its flag overload is the last read-only
        ''' accessor before the D6 block.
        ''' </summary>
        Public Property Oltre5D5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D5Column), Me.dtBIL_006.Oltre5D5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Oltre5D5Column), Value, Me.dtBIL_006.Oltre5D5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oltre5D5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D5Column), Me.dtBIL_006.Oltre5D5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The D6 group uses the same getter, setter and read-only overload pattern as the earlier
        ''' years. Bridator properties go through dtBIL_006 like the others, so the same precondition on
        ''' the table reference applies.
        ''' </summary>
        Public Property D6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D6Column), Me.dtBIL_006.D6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.D6Column), Value, Me.dtBIL_006.D6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.D6Column), Me.dtBIL_006.D6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' VarD6 follows the same read-write and read-only pairing as the earlier Var columns.
        ''' </summary>
        Public Property VarD6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD6Column), Me.dtBIL_006.VarD6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.VarD6Column), Value, Me.dtBIL_006.VarD6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.VarD6Column), Me.dtBIL_006.VarD6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other columns, EntroD6 has no overload taking the flag. Its getter always
        ''' forwards False, so a caller cannot request the other flag value for this column.
        ''' </summary>
        Public Property EntroD6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.EntroD6Column), Me.dtBIL_006.EntroD6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter works like the others. It stores the value through SetField under the
                ' EntroD6 column name.
                Me.SetField(Me.Item(Me.dtBIL_006.EntroD6Column), Value, Me.dtBIL_006.EntroD6Column.ColumnName)
            End Set
        End Property

    End Class

End Class
