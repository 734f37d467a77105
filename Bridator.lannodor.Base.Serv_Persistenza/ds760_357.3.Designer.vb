Partial Public Class ds760_357
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_357Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F119_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c1Column), Me.dt760_357.F119_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c1Column), value, Me.dt760_357.F119_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c1Column), Me.dt760_357.F119_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c2Column), Me.dt760_357.F119_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c2Column), value, Me.dt760_357.F119_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c2Column), Me.dt760_357.F119_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c3Column), Me.dt760_357.F119_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c3Column), value, Me.dt760_357.F119_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c3Column), Me.dt760_357.F119_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c4Column), Me.dt760_357.F119_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c4Column), value, Me.dt760_357.F119_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c4Column), Me.dt760_357.F119_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c5Column), Me.dt760_357.F119_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c5Column), value, Me.dt760_357.F119_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c5Column), Me.dt760_357.F119_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c6Column), Me.dt760_357.F119_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c6Column), value, Me.dt760_357.F119_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c6Column), Me.dt760_357.F119_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c7Column), Me.dt760_357.F119_c7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F119_c7Column), value, Me.dt760_357.F119_c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F119_c7Column), Me.dt760_357.F119_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c3Column), Me.dt760_357.F120_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F120_c3Column), value, Me.dt760_357.F120_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c3Column), Me.dt760_357.F120_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c4Column), Me.dt760_357.F120_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F120_c4Column), value, Me.dt760_357.F120_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c4Column), Me.dt760_357.F120_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c5Column), Me.dt760_357.F120_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F120_c5Column), value, Me.dt760_357.F120_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c5Column), Me.dt760_357.F120_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c6Column), Me.dt760_357.F120_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F120_c6Column), value, Me.dt760_357.F120_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c6Column), Me.dt760_357.F120_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c7Column), Me.dt760_357.F120_c7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F120_c7Column), value, Me.dt760_357.F120_c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F120_c7Column), Me.dt760_357.F120_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F121() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F121Column), Me.dt760_357.F121Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F121Column), value, Me.dt760_357.F121Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F121(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F121Column), Me.dt760_357.F121Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F121Att() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F121AttColumn), Me.dt760_357.F121AttColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F121AttColumn), value, Me.dt760_357.F121AttColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F121Att(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F121AttColumn), Me.dt760_357.F121AttColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F122_ROLRes() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_ROLResColumn), Me.dt760_357.F122_ROLResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F122_ROLResColumn), value, Me.dt760_357.F122_ROLResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_ROLRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_ROLResColumn), Me.dt760_357.F122_ROLResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F122_IntPass() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_IntPassColumn), Me.dt760_357.F122_IntPassColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F122_IntPassColumn), value, Me.dt760_357.F122_IntPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_IntPassColumn), Me.dt760_357.F122_IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F122_IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_IntPassDedColumn), Me.dt760_357.F122_IntPassDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F122_IntPassDedColumn), value, Me.dt760_357.F122_IntPassDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_IntPassDedColumn), Me.dt760_357.F122_IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F122_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_EccColumn), Me.dt760_357.F122_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F122_EccColumn), value, Me.dt760_357.F122_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F122_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_357.F122_EccColumn), Me.dt760_357.F122_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_Art167() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_357.F130_Art167Column), Me.dt760_357.F130_Art167Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F130_Art167Column), value, Me.dt760_357.F130_Art167Column.ColumnName)
            End Set
        End Property
        
        Public Property F130_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_357.F130_CodIdEstColumn), Me.dt760_357.F130_CodIdEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_357.F130_CodIdEstColumn), value, Me.dt760_357.F130_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
