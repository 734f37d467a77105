Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property X_AccRid_Magg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_AccRid_MaggColumn), Me.dt760_155.X_AccRid_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IAccDovRid_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IAccDovRid_MaggColumn), Me.dt760_155.X_IAccDovRid_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_IAccDovRid_MaggColumn), value, Me.dt760_155.X_IAccDovRid_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IAccDovRid_Magg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IAccDovRid_MaggColumn), Me.dt760_155.X_IAccDovRid_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IIAccDovRid_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IIAccDovRid_MaggColumn), Me.dt760_155.X_IIAccDovRid_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_IIAccDovRid_MaggColumn), value, Me.dt760_155.X_IIAccDovRid_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IIAccDovRid_Magg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IIAccDovRid_MaggColumn), Me.dt760_155.X_IIAccDovRid_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IAccDaVersRid_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IAccDaVersRid_MaggColumn), Me.dt760_155.X_IAccDaVersRid_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_IAccDaVersRid_MaggColumn), value, Me.dt760_155.X_IAccDaVersRid_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IAccDaVersRid_Magg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IAccDaVersRid_MaggColumn), Me.dt760_155.X_IAccDaVersRid_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IIAccDaVersRid_Mag() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IIAccDaVersRid_MagColumn), Me.dt760_155.X_IIAccDaVersRid_MagColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_IIAccDaVersRid_MagColumn), value, Me.dt760_155.X_IIAccDaVersRid_MagColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IIAccDaVersRid_Mag(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IIAccDaVersRid_MagColumn), Me.dt760_155.X_IIAccDaVersRid_MagColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Banche_IAccDaVe_Vers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Banche_IAccDaVe_VersColumn), Me.dt760_155.Banche_IAccDaVe_VersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IAccDaVe_VersColumn), value, Me.dt760_155.Banche_IAccDaVe_VersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Banche_Ridetermina_I() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Banche_Ridetermina_IColumn), Me.dt760_155.Banche_Ridetermina_IColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_Ridetermina_IColumn), value, Me.dt760_155.Banche_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        
        Public Property Banche_Ridetermina() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Banche_RideterminaColumn), Me.dt760_155.Banche_RideterminaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_RideterminaColumn), value, Me.dt760_155.Banche_RideterminaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Banche_AccRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_AccRidColumn), Me.dt760_155.Banche_AccRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_AccRidColumn), value, Me.dt760_155.Banche_AccRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Banche_AccRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_AccRidColumn), Me.dt760_155.Banche_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Banche_IAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDovRidColumn), Me.dt760_155.Banche_IAccDovRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IAccDovRidColumn), value, Me.dt760_155.Banche_IAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Banche_IAccDovRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDovRidColumn), Me.dt760_155.Banche_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Banche_IIAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDovRidColumn), Me.dt760_155.Banche_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IIAccDovRidColumn), value, Me.dt760_155.Banche_IIAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Banche_IIAccDovRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDovRidColumn), Me.dt760_155.Banche_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Banche_IAccDaVersRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDaVersRidColumn), Me.dt760_155.Banche_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IAccDaVersRidColumn), value, Me.dt760_155.Banche_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Banche_IAccDaVersRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDaVersRidColumn), Me.dt760_155.Banche_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Banche_IIAccDaVersRi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDaVersRiColumn), Me.dt760_155.Banche_IIAccDaVersRiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IIAccDaVersRiColumn), value, Me.dt760_155.Banche_IIAccDaVersRiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Banche_IIAccDaVersRi(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDaVersRiColumn), Me.dt760_155.Banche_IIAccDaVersRiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IAccDaVer_Vers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Q_Q49_IAccDaVer_VersColumn), Me.dt760_155.Q_Q49_IAccDaVer_VersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IAccDaVer_VersColumn), value, Me.dt760_155.Q_Q49_IAccDaVer_VersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Q_Q49_Ridetermina_I() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Q_Q49_Ridetermina_IColumn), Me.dt760_155.Q_Q49_Ridetermina_IColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_Ridetermina_IColumn), value, Me.dt760_155.Q_Q49_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        
        Public Property Q_Q49_Ridetermina() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.Q_Q49_RideterminaColumn), Me.dt760_155.Q_Q49_RideterminaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_RideterminaColumn), value, Me.dt760_155.Q_Q49_RideterminaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Q_Q49_AccRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_AccRidColumn), Me.dt760_155.Q_Q49_AccRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_AccRidColumn), value, Me.dt760_155.Q_Q49_AccRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_AccRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_AccRidColumn), Me.dt760_155.Q_Q49_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDovRidColumn), Me.dt760_155.Q_Q49_IAccDovRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IAccDovRidColumn), value, Me.dt760_155.Q_Q49_IAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDovRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDovRidColumn), Me.dt760_155.Q_Q49_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IIAccDovRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovRidColumn), Me.dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IIAccDovRidColumn), value, Me.dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDovRid(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovRidColumn), Me.dt760_155.Q_Q49_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IAccDaVersRid() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDaVersRidColumn), Me.dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IAccDaVersRidColumn), value, Me.dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
