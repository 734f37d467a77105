Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CodFisAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodFisAmmiCon1Column), Me.dtBIL_301.CodFisAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodFisAmmiCon1Column), value, Me.dtBIL_301.CodFisAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodComResAmmiCon1Column), Me.dtBIL_301.CodComResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComResAmmiCon1Column), value, Me.dtBIL_301.CodComResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.ComResAmmiCon1Column), Me.dtBIL_301.ComResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ComResAmmiCon1Column), value, Me.dtBIL_301.ComResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.PrResAmmiCon1Column), Me.dtBIL_301.PrResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrResAmmiCon1Column), value, Me.dtBIL_301.PrResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CapResAmmiCon1Column), Me.dtBIL_301.CapResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CapResAmmiCon1Column), value, Me.dtBIL_301.CapResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.IndResAmmiCon1Column), Me.dtBIL_301.IndResAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.IndResAmmiCon1Column), value, Me.dtBIL_301.IndResAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.TelefonoAmmiCon1Column), Me.dtBIL_301.TelefonoAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TelefonoAmmiCon1Column), value, Me.dtBIL_301.TelefonoAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon1 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.EMailAmmiCon1Column), Me.dtBIL_301.EMailAmmiCon1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.EMailAmmiCon1Column), value, Me.dtBIL_301.EMailAmmiCon1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodFisAmmiCon2Column), Me.dtBIL_301.CodFisAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodFisAmmiCon2Column), value, Me.dtBIL_301.CodFisAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodComResAmmiCon2Column), Me.dtBIL_301.CodComResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComResAmmiCon2Column), value, Me.dtBIL_301.CodComResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.ComResAmmiCon2Column), Me.dtBIL_301.ComResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ComResAmmiCon2Column), value, Me.dtBIL_301.ComResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.PrResAmmiCon2Column), Me.dtBIL_301.PrResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrResAmmiCon2Column), value, Me.dtBIL_301.PrResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CapResAmmiCon2Column), Me.dtBIL_301.CapResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CapResAmmiCon2Column), value, Me.dtBIL_301.CapResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.IndResAmmiCon2Column), Me.dtBIL_301.IndResAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.IndResAmmiCon2Column), value, Me.dtBIL_301.IndResAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.TelefonoAmmiCon2Column), Me.dtBIL_301.TelefonoAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TelefonoAmmiCon2Column), value, Me.dtBIL_301.TelefonoAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon2 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.EMailAmmiCon2Column), Me.dtBIL_301.EMailAmmiCon2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.EMailAmmiCon2Column), value, Me.dtBIL_301.EMailAmmiCon2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodFisAmmiCon3Column), Me.dtBIL_301.CodFisAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodFisAmmiCon3Column), value, Me.dtBIL_301.CodFisAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodComResAmmiCon3Column), Me.dtBIL_301.CodComResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComResAmmiCon3Column), value, Me.dtBIL_301.CodComResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.ComResAmmiCon3Column), Me.dtBIL_301.ComResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ComResAmmiCon3Column), value, Me.dtBIL_301.ComResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property PrResAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.PrResAmmiCon3Column), Me.dtBIL_301.PrResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrResAmmiCon3Column), value, Me.dtBIL_301.PrResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CapResAmmiCon3Column), Me.dtBIL_301.CapResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CapResAmmiCon3Column), value, Me.dtBIL_301.CapResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.IndResAmmiCon3Column), Me.dtBIL_301.IndResAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.IndResAmmiCon3Column), value, Me.dtBIL_301.IndResAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.TelefonoAmmiCon3Column), Me.dtBIL_301.TelefonoAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TelefonoAmmiCon3Column), value, Me.dtBIL_301.TelefonoAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property EMailAmmiCon3 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.EMailAmmiCon3Column), Me.dtBIL_301.EMailAmmiCon3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.EMailAmmiCon3Column), value, Me.dtBIL_301.EMailAmmiCon3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisAmmiCon4 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodFisAmmiCon4Column), Me.dtBIL_301.CodFisAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodFisAmmiCon4Column), value, Me.dtBIL_301.CodFisAmmiCon4Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComResAmmiCon4 As String
            Get
                Return GetFieldString(Me(Me.dtBIL_301.CodComResAmmiCon4Column), Me.dtBIL_301.CodComResAmmiCon4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComResAmmiCon4Column), value, Me.dtBIL_301.CodComResAmmiCon4Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
