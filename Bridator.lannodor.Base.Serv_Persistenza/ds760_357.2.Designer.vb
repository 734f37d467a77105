Partial Public Class ds760_357
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_357Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_357 As _760_357DataTable
        
        Public Property F55_VarDimVal26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal26Column), Me.dt760_357.F55_VarDimVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal26Column), value, Me.dt760_357.F55_VarDimVal26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal26Column), Me.dt760_357.F55_VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod29Column), Me.dt760_357.F55_VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod29Column), value, Me.dt760_357.F55_VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal29Column), Me.dt760_357.F55_VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal29Column), value, Me.dt760_357.F55_VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal29Column), Me.dt760_357.F55_VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod30() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod30Column), Me.dt760_357.F55_VarDimCod30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod30Column), value, Me.dt760_357.F55_VarDimCod30Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal30Column), Me.dt760_357.F55_VarDimVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal30Column), value, Me.dt760_357.F55_VarDimVal30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal30Column), Me.dt760_357.F55_VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod31() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod31Column), Me.dt760_357.F55_VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod31Column), value, Me.dt760_357.F55_VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal31Column), Me.dt760_357.F55_VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal31Column), value, Me.dt760_357.F55_VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal31Column), Me.dt760_357.F55_VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod32() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod32Column), Me.dt760_357.F55_VarDimCod32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod32Column), value, Me.dt760_357.F55_VarDimCod32Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal32Column), Me.dt760_357.F55_VarDimVal32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal32Column), value, Me.dt760_357.F55_VarDimVal32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal32Column), Me.dt760_357.F55_VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod33() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod33Column), Me.dt760_357.F55_VarDimCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod33Column), value, Me.dt760_357.F55_VarDimCod33Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal33Column), Me.dt760_357.F55_VarDimVal33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal33Column), value, Me.dt760_357.F55_VarDimVal33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal33Column), Me.dt760_357.F55_VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod34Column), Me.dt760_357.F55_VarDimCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod34Column), value, Me.dt760_357.F55_VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal34Column), Me.dt760_357.F55_VarDimVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal34Column), value, Me.dt760_357.F55_VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal34Column), Me.dt760_357.F55_VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod38() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod38Column), Me.dt760_357.F55_VarDimCod38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod38Column), value, Me.dt760_357.F55_VarDimCod38Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal38Column), Me.dt760_357.F55_VarDimVal38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal38Column), value, Me.dt760_357.F55_VarDimVal38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal38Column), Me.dt760_357.F55_VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod40Column), Me.dt760_357.F55_VarDimCod40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod40Column), value, Me.dt760_357.F55_VarDimCod40Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal40Column), Me.dt760_357.F55_VarDimVal40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal40Column), value, Me.dt760_357.F55_VarDimVal40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal40Column), Me.dt760_357.F55_VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod41Column), Me.dt760_357.F55_VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod41Column), value, Me.dt760_357.F55_VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal41Column), Me.dt760_357.F55_VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal41Column), value, Me.dt760_357.F55_VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal41Column), Me.dt760_357.F55_VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod42Column), Me.dt760_357.F55_VarDimCod42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod42Column), value, Me.dt760_357.F55_VarDimCod42Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal42Column), Me.dt760_357.F55_VarDimVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal42Column), value, Me.dt760_357.F55_VarDimVal42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal42Column), Me.dt760_357.F55_VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod43Column), Me.dt760_357.F55_VarDimCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod43Column), value, Me.dt760_357.F55_VarDimCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal43Column), Me.dt760_357.F55_VarDimVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal43Column), value, Me.dt760_357.F55_VarDimVal43Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
