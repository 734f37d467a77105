Option Strict Off
Option Explicit On

Partial Public Class ds760_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_110 As _760_110DataTable
        
        Public Overloads Property NumCapi22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi22Column), Me.dt760_110.NumCapi22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi22Column), value, Me.dt760_110.NumCapi22Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapi22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi22Column), Me.dt760_110.NumCapi22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapiN22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN22Column), Me.dt760_110.NumCapiN22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN22Column), value, Me.dt760_110.NumCapiN22Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapiN22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN22Column), Me.dt760_110.NumCapiN22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapi45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi45Column), Me.dt760_110.NumCapi45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi45Column), value, Me.dt760_110.NumCapi45Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapi45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi45Column), Me.dt760_110.NumCapi45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapiN45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN45Column), Me.dt760_110.NumCapiN45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN45Column), value, Me.dt760_110.NumCapiN45Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapiN45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN45Column), Me.dt760_110.NumCapiN45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapi23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi23Column), Me.dt760_110.NumCapi23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi23Column), value, Me.dt760_110.NumCapi23Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapi23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi23Column), Me.dt760_110.NumCapi23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapiN23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN23Column), Me.dt760_110.NumCapiN23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN23Column), value, Me.dt760_110.NumCapiN23Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapiN23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN23Column), Me.dt760_110.NumCapiN23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapi46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi46Column), Me.dt760_110.NumCapi46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi46Column), value, Me.dt760_110.NumCapi46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapi46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi46Column), Me.dt760_110.NumCapi46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapiN46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN46Column), Me.dt760_110.NumCapiN46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN46Column), value, Me.dt760_110.NumCapiN46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapiN46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN46Column), Me.dt760_110.NumCapiN46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapi24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi24Column), Me.dt760_110.NumCapi24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi24Column), value, Me.dt760_110.NumCapi24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapi24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi24Column), Me.dt760_110.NumCapi24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NumCapiN24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN24Column), Me.dt760_110.NumCapiN24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN24Column), value, Me.dt760_110.NumCapiN24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumCapiN24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN24Column), Me.dt760_110.NumCapiN24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotParz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.TotParzColumn), Me.dt760_110.TotParzColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.TotParzColumn), value, Me.dt760_110.TotParzColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotParz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.TotParzColumn), Me.dt760_110.TotParzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.TotBColumn), Me.dt760_110.TotBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.TotBColumn), value, Me.dt760_110.TotBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.TotBColumn), Me.dt760_110.TotBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_110.CodifNewColumn), Me.dt760_110.CodifNewColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.CodifNewColumn), value, Me.dt760_110.CodifNewColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesAtNew() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_110.DesAtNewColumn), Me.dt760_110.DesAtNewColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.DesAtNewColumn), value, Me.dt760_110.DesAtNewColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property D2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D2Column), Me.dt760_110.D2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D2Column), value, Me.dt760_110.D2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D2Column), Me.dt760_110.D2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D3Column), Me.dt760_110.D3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D3Column), value, Me.dt760_110.D3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D3Column), Me.dt760_110.D3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D4Column), Me.dt760_110.D4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D4Column), value, Me.dt760_110.D4Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D4Column), Me.dt760_110.D4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D5Column), Me.dt760_110.D5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D5Column), value, Me.dt760_110.D5Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D5Column), Me.dt760_110.D5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D6TotPro() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6TotProColumn), Me.dt760_110.D6TotProColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D6TotProColumn), value, Me.dt760_110.D6TotProColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D6TotPro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6TotProColumn), Me.dt760_110.D6TotProColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property D6TerPro() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6TerProColumn), Me.dt760_110.D6TerProColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D6TerProColumn), value, Me.dt760_110.D6TerProColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property D6TerPro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D6TerProColumn), Me.dt760_110.D6TerProColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
