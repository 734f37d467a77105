' Exposes each column of one table row as a typed property, so callers can read and write cells
' without indexing the row themselves. Every getter follows the same path. It reads the cell
' through the DataRow indexer, using the column object held by dt760_140. It then passes that raw
' value and the column's name to a base-class helper chosen by type: GetFieldlong, GetFieldString
' or GetFieldInt. Every setter passes the same two values, plus the new value, to SetField(Of T).
' All properties share the row's cells and the dt760_140 reference, so that reference and its
' column objects must exist before any property is touched, or the member access throws
' NullReferenceException.
Partial Public Class ds760_140
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_140Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is the read/write one. Its getter always hands False as the third
        ''' argument to GetFieldlong, so plain reads never take the bolNegative path.
        ''' </summary>
        Public Property Tot_S1_CodM2() As Long
            Get
                ' The column is passed twice, once as bridator cell value and once by name. Take both
                ' from the same column object, or one field is read under another field's name.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM2Column), Me.dt760_140.Tot_S1_CodM2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives three values: the cell's current content, read here before the
                ' write, then the new value, then the column name. All three must come from
                ' Tot_S1_CodM2Column, like the getter.
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM2Column), value, Me.dt760_140.Tot_S1_CodM2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic overloads properties by parameter list, so this read-only form can share
        ''' the name with the read/write one. Writes still go through the parameterless property,
        ''' because this one has no setter.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodM2(ByVal bolNegative As Boolean) As Long
            Get
                ' Tot_S1_CodM2(False) makes exactly the same GetFieldlong call as the
                ' parameterless getter, so both return the same value. Only True changes the
                ' arguments.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM2Column), Me.dt760_140.Tot_S1_CodM2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Long column repeats the same block: a read/write property and a read-only overload.
        ''' The column object appears six times per block, twice in the getter, twice in the setter
        ''' and twice in the overload. All six must name the same column.
        ''' </summary>
        Public Property Tot_S1_CodM3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM3Column), Me.dt760_140.Tot_S1_CodM3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM3Column), value, Me.dt760_140.Tot_S1_CodM3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM3Column), Me.dt760_140.Tot_S1_CodM3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When a block like this is copied for a new column, all six references must be renamed
        ''' together. Renaming only the getter's two would still compile, but the setter would then
        ''' write to the old column.
        ''' </summary>
        Public Property Tot_S1_CodM4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM4Column), Me.dt760_140.Tot_S1_CodM4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM4Column), value, Me.dt760_140.Tot_S1_CodM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM4Column), Me.dt760_140.Tot_S1_CodM4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodM5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM5Column), Me.dt760_140.Tot_S1_CodM5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM5Column), value, Me.dt760_140.Tot_S1_CodM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM5Column), Me.dt760_140.Tot_S1_CodM5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_S1_CodM8 directly follows Tot_S1_CodM5 here, but the calls do not depend on order.
        ''' Each block stands alone and touches only its own column.
        ''' </summary>
        Public Property Tot_S1_CodM8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM8Column), Me.dt760_140.Tot_S1_CodM8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM8Column), value, Me.dt760_140.Tot_S1_CodM8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM8Column), Me.dt760_140.Tot_S1_CodM8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodM9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM9Column), Me.dt760_140.Tot_S1_CodM9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodM9Column), value, Me.dt760_140.Tot_S1_CodM9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodM9Column), Me.dt760_140.Tot_S1_CodM9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N-prefixed columns use the same GetFieldlong and SetField(Of Long) calls as the
        ''' M-prefixed ones. The third getter argument is again False by default, with the overload
        ''' for a caller-chosen flag.
        ''' </summary>
        Public Property Tot_S1_CodN1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN1Column), Me.dt760_140.Tot_S1_CodN1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN1Column), value, Me.dt760_140.Tot_S1_CodN1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN1Column), Me.dt760_140.Tot_S1_CodN1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodN2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN2Column), Me.dt760_140.Tot_S1_CodN2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN2Column), value, Me.dt760_140.Tot_S1_CodN2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN2Column), Me.dt760_140.Tot_S1_CodN2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property type, the Of Long on SetField and the GetFieldlong helper must agree. A
        ''' setter typed Long paired with a getter helper of another type would convert silently or
        ''' fail in the helper.
        ''' </summary>
        Public Property Tot_S1_CodN3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN3Column), Me.dt760_140.Tot_S1_CodN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN3Column), value, Me.dt760_140.Tot_S1_CodN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN3Column), Me.dt760_140.Tot_S1_CodN3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodN4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN4Column), Me.dt760_140.Tot_S1_CodN4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN4Column), value, Me.dt760_140.Tot_S1_CodN4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN4Column), Me.dt760_140.Tot_S1_CodN4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodN5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN5Column), Me.dt760_140.Tot_S1_CodN5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN5Column), value, Me.dt760_140.Tot_S1_CodN5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN5Column), Me.dt760_140.Tot_S1_CodN5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tot_S1_CodN6 is the last Long column in the row. Every block from Tot_S1_CodM2 through
        ''' this one has both the parameterless and the bolNegative form.
        ''' </summary>
        Public Property Tot_S1_CodN6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN6Column), Me.dt760_140.Tot_S1_CodN6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_140.Tot_S1_CodN6Column), value, Me.dt760_140.Tot_S1_CodN6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodN6Column), Me.dt760_140.Tot_S1_CodN6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes only the cell value and the column name.
        ''' So Sys_NumArc has no bolNegative overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_140.Sys_NumArcColumn), Me.dt760_140.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter follows the Long pattern but with Of String. The current cell and the
                ' column name again come from Sys_NumArcColumn.
                Me.SetField(Of String)(Me(Me.dt760_140.Sys_NumArcColumn), value, Me.dt760_140.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer columns read through GetFieldInt. Like the String helper, it takes no third
        ''' argument, so there is no overload here either.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_140.Sys_IdentityColumn), Me.dt760_140.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' SetField(Of Integer) must match the property's Integer type. Passing the cell
                ' and the name from a different column would store the value under the wrong
                ' field.
                Me.SetField(Of Integer)(Me(Me.dt760_140.Sys_IdentityColumn), value, Me.dt760_140.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic follows the same Integer pattern. Changing bridator type means changing the
        ''' GetFieldInt call and the SetField(Of Integer) argument together.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' As with Sys_Identity, only the cell value and the column name are passed. What
                ' GetFieldInt returns for an empty cell is decided by that helper, not here.
                Return Me.GetFieldInt(Me(Me.dt760_140.Sys_NumDicColumn), Me.dt760_140.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' This is the last setter in the row. Its three arguments follow the same order as
                ' every other setter: current cell, new value, column name.
                Me.SetField(Of Integer)(Me(Me.dt760_140.Sys_NumDicColumn), value, Me.dt760_140.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
