Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property PrResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon1Column), Me.dtBIL_001.PrResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon1Column), value, Me.dtBIL_001.PrResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon1Column), Me.dtBIL_001.CapResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon1Column), value, Me.dtBIL_001.CapResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon1Column), Me.dtBIL_001.IndResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon1Column), value, Me.dtBIL_001.IndResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon1Column), Me.dtBIL_001.TelefonoAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon1Column), value, Me.dtBIL_001.TelefonoAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon1Column), Me.dtBIL_001.EMailAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon1Column), value, Me.dtBIL_001.EMailAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon2Column), Me.dtBIL_001.CodFisAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon2Column), value, Me.dtBIL_001.CodFisAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon2Column), Me.dtBIL_001.CodComResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon2Column), value, Me.dtBIL_001.CodComResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon2Column), Me.dtBIL_001.ComResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon2Column), value, Me.dtBIL_001.ComResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon2Column), Me.dtBIL_001.PrResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon2Column), value, Me.dtBIL_001.PrResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon2Column), Me.dtBIL_001.CapResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon2Column), value, Me.dtBIL_001.CapResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon2Column), Me.dtBIL_001.IndResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon2Column), value, Me.dtBIL_001.IndResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon2Column), Me.dtBIL_001.TelefonoAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon2Column), value, Me.dtBIL_001.TelefonoAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon2Column), Me.dtBIL_001.EMailAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon2Column), value, Me.dtBIL_001.EMailAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon3Column), Me.dtBIL_001.CodFisAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon3Column), value, Me.dtBIL_001.CodFisAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon3Column), Me.dtBIL_001.CodComResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon3Column), value, Me.dtBIL_001.CodComResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon3Column), Me.dtBIL_001.ComResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon3Column), value, Me.dtBIL_001.ComResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon3Column), Me.dtBIL_001.PrResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon3Column), value, Me.dtBIL_001.PrResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon3Column), Me.dtBIL_001.CapResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon3Column), value, Me.dtBIL_001.CapResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon3Column), Me.dtBIL_001.IndResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon3Column), value, Me.dtBIL_001.IndResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon3Column), Me.dtBIL_001.TelefonoAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon3Column), value, Me.dtBIL_001.TelefonoAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon3Column), Me.dtBIL_001.EMailAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon3Column), value, Me.dtBIL_001.EMailAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon4Column), Me.dtBIL_001.CodFisAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon4Column), value, Me.dtBIL_001.CodFisAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon4Column), Me.dtBIL_001.CodComResAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon4Column), value, Me.dtBIL_001.CodComResAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon4Column), Me.dtBIL_001.ComResAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon4Column), value, Me.dtBIL_001.ComResAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon4Column), Me.dtBIL_001.PrResAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon4Column), value, Me.dtBIL_001.PrResAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon4Column), Me.dtBIL_001.CapResAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon4Column), value, Me.dtBIL_001.CapResAmmiCon4Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
