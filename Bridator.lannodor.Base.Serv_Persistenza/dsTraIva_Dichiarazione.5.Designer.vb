Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_017Row
        Inherits DataRowBase
        
        Public Property F46c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F46c2Column), Me.dtIVA_017.F46c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F46c2Column), value, Me.dtIVA_017.F46c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F46c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F46c2Column), Me.dtIVA_017.F46c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F47c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F47c1Column), Me.dtIVA_017.F47c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F47c1Column), value, Me.dtIVA_017.F47c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F47c1Column), Me.dtIVA_017.F47c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F47c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F47c2Column), Me.dtIVA_017.F47c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F47c2Column), value, Me.dtIVA_017.F47c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F47c2Column), Me.dtIVA_017.F47c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F48c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F48c1Column), Me.dtIVA_017.F48c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F48c1Column), value, Me.dtIVA_017.F48c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F48c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F48c1Column), Me.dtIVA_017.F48c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F48c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F48c2Column), Me.dtIVA_017.F48c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F48c2Column), value, Me.dtIVA_017.F48c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F48c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F48c2Column), Me.dtIVA_017.F48c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F49c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F49c1Column), Me.dtIVA_017.F49c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F49c1Column), value, Me.dtIVA_017.F49c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F49c1Column), Me.dtIVA_017.F49c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F49c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F49c2Column), Me.dtIVA_017.F49c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F49c2Column), value, Me.dtIVA_017.F49c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F49c2Column), Me.dtIVA_017.F49c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F51Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F51IvaColumn), Me.dtIVA_017.F51IvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F51IvaColumn), value, Me.dtIVA_017.F51IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F51Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F51IvaColumn), Me.dtIVA_017.F51IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F51() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F51Column), Me.dtIVA_017.F51Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F51Column), value, Me.dtIVA_017.F51Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F51(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F51Column), Me.dtIVA_017.F51Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F52c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F52c1Column), Me.dtIVA_017.F52c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F52c1Column), value, Me.dtIVA_017.F52c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F52c1Column), Me.dtIVA_017.F52c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F52c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F52c2Column), Me.dtIVA_017.F52c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F52c2Column), value, Me.dtIVA_017.F52c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F52c2Column), Me.dtIVA_017.F52c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F53() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F53Column), Me.dtIVA_017.F53Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F53Column), value, Me.dtIVA_017.F53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F53Column), Me.dtIVA_017.F53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F54() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F54Column), Me.dtIVA_017.F54Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F54Column), value, Me.dtIVA_017.F54Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F54(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F54Column), Me.dtIVA_017.F54Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F55Column), Me.dtIVA_017.F55Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F55Column), value, Me.dtIVA_017.F55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F55Column), Me.dtIVA_017.F55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F60OpOcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.F60OpOccColumn), Me.dtIVA_017.F60OpOccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F60OpOccColumn), value, Me.dtIVA_017.F60OpOccColumn.ColumnName)
            End Set
        End Property
        
        Public Property F60() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.F60Column), Me.dtIVA_017.F60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F60Column), value, Me.dtIVA_017.F60Column.ColumnName)
            End Set
        End Property
        
        Public Property F61() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.F61Column), Me.dtIVA_017.F61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F61Column), value, Me.dtIVA_017.F61Column.ColumnName)
            End Set
        End Property
        
        Public Property F62c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F62c1Column), Me.dtIVA_017.F62c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F62c1Column), value, Me.dtIVA_017.F62c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F62c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F62c1Column), Me.dtIVA_017.F62c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F62c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F62c2Column), Me.dtIVA_017.F62c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F62c2Column), value, Me.dtIVA_017.F62c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F62c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F62c2Column), Me.dtIVA_017.F62c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
