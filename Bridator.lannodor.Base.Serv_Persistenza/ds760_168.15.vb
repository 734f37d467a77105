' Gives each row of the ds760_168 data set typed Long access to eighteen Tot_S1_Cod columns, from
' CodB3 to CodD6. Every column gets two members with the same name: a read/write property and a
' read-only overload. The read/write property reads through the base GetFieldlong with the flag
' fixed to False and writes through the base SetField, while the overload lets the caller choose
' that flag. No reading or conversion logic lives here: each member picks its column from
' dt760_168, takes this row's cell through the DataRow indexer, and hands the cell, the column
' name and the flag or new value to the base class.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_168
    Inherits DataSetBase


    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Default read/write accessor for Tot_S1_CodB3; because its getter passes False as the
        ''' third argument, reading Tot_S1_CodB3 gives the same result as reading
        ''' Tot_S1_CodB3(False).
        ''' </summary>
        Public Property Tot_S1_CodB3() As Long
            Get
                ' Me(column) is the DataRow indexer by DataColumn, so the base method receives
                ' this row's raw cell value, which in a DataRow can be DBNull, plus the column
                ' name; turning it into a Long is left entirely to GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB3Column), dt760_168.Tot_S1_CodB3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter hands SetField the cell as it stands before the write, then the new
                ' Long, then the column name; every other setter in this class uses the same
                ' three-argument order.
                MyBase.SetField(Me(dt760_168.Tot_S1_CodB3Column), value, dt760_168.Tot_S1_CodB3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload picked when a Boolean is supplied, for example Tot_S1_CodB3(True); it is
        ''' ReadOnly, so assignments must go through the parameterless form above.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodB3(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third GetFieldlong argument, which is
                ' the only difference from the default getter, so what the flag does is decided by
                ' the base class alone.
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB3Column), dt760_168.Tot_S1_CodB3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Tot_S1_CodB4 repeats the CodB3 pair. Each accessor names its column property twice, once
        ''' for the cell and once for the column name, so an edit made by copying a pair must change
        ''' both references.
        ''' </summary>
        Public Property Tot_S1_CodB4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB4Column), dt760_168.Tot_S1_CodB4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodB4Column), value, dt760_168.Tot_S1_CodB4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB4Column), dt760_168.Tot_S1_CodB4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CodB9 follows CodB4 directly with an identical pair. A new column would be added by
        ''' copying a pair and changing the column property in all four places it appears.
        ''' </summary>
        Public Property Tot_S1_CodB9() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB9Column), dt760_168.Tot_S1_CodB9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodB9Column), value, dt760_168.Tot_S1_CodB9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodB9Column), dt760_168.Tot_S1_CodB9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C group, CodC1 through CodC9, uses the same two-member pattern; for CodC1,
        ''' Tot_S1_CodC1 and Tot_S1_CodC1(False) call GetFieldlong with identical arguments.
        ''' </summary>
        Public Property Tot_S1_CodC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC1Column), dt760_168.Tot_S1_CodC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC1Column), value, dt760_168.Tot_S1_CodC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True here changes only the flag that GetFieldlong receives; the cell and the
        ''' column name are the same as in the default read.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC1Column), dt760_168.Tot_S1_CodC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC2Column), dt760_168.Tot_S1_CodC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC2Column), value, dt760_168.Tot_S1_CodC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC2Column), dt760_168.Tot_S1_CodC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC3Column), dt760_168.Tot_S1_CodC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC3Column), value, dt760_168.Tot_S1_CodC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC3Column), dt760_168.Tot_S1_CodC3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC4Column), dt760_168.Tot_S1_CodC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC4Column), value, dt760_168.Tot_S1_CodC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC4Column), dt760_168.Tot_S1_CodC4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC5Column), dt760_168.Tot_S1_CodC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC5Column), value, dt760_168.Tot_S1_CodC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC5Column), dt760_168.Tot_S1_CodC5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Through these properties the value is exposed as Long in both directions, so callers do
        ''' not handle the object stored in the row.
        ''' </summary>
        Public Property Tot_S1_CodC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC6Column), dt760_168.Tot_S1_CodC6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC6Column), value, dt760_168.Tot_S1_CodC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC6Column), dt760_168.Tot_S1_CodC6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC7() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC7Column), dt760_168.Tot_S1_CodC7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC7Column), value, dt760_168.Tot_S1_CodC7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC7Column), dt760_168.Tot_S1_CodC7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodC8() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC8Column), dt760_168.Tot_S1_CodC8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC8Column), value, dt760_168.Tot_S1_CodC8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC8Column), dt760_168.Tot_S1_CodC8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Tot_S1_CodC9 closes the C group and is shaped like the CodC1 pair.
        ''' </summary>
        Public Property Tot_S1_CodC9() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC9Column), dt760_168.Tot_S1_CodC9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodC9Column), value, dt760_168.Tot_S1_CodC9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodC9Column), dt760_168.Tot_S1_CodC9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The D group, CodD1 through CodD6, repeats the pattern, each member using its own column
        ''' from dt760_168.
        ''' </summary>
        Public Property Tot_S1_CodD1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD1Column), dt760_168.Tot_S1_CodD1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD1Column), value, dt760_168.Tot_S1_CodD1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodD1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD1Column), dt760_168.Tot_S1_CodD1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodD2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD2Column), dt760_168.Tot_S1_CodD2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD2Column), value, dt760_168.Tot_S1_CodD2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodD2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD2Column), dt760_168.Tot_S1_CodD2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodD3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD3Column), dt760_168.Tot_S1_CodD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD3Column), value, dt760_168.Tot_S1_CodD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodD3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD3Column), dt760_168.Tot_S1_CodD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodD4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD4Column), dt760_168.Tot_S1_CodD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD4Column), value, dt760_168.Tot_S1_CodD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodD4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD4Column), dt760_168.Tot_S1_CodD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodD5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD5Column), dt760_168.Tot_S1_CodD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD5Column), value, dt760_168.Tot_S1_CodD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodD5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD5Column), dt760_168.Tot_S1_CodD5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Tot_S1_CodD6 is the last column this row class exposes, and its pair is shaped exactly
        ''' like the CodB3 pair.
        ''' </summary>
        Public Property Tot_S1_CodD6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD6Column), dt760_168.Tot_S1_CodD6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_168.Tot_S1_CodD6Column), value, dt760_168.Tot_S1_CodD6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every read-only overload here, this one has no setter, so writes to Tot_S1_CodD6 go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodD6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.Tot_S1_CodD6Column), dt760_168.Tot_S1_CodD6Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
