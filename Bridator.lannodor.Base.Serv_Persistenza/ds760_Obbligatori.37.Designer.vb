Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property IVIEE_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_CredColumn), Me.dt760_032.IVIEE_CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.IVIEE_CredColumn), value, Me.dt760_032.IVIEE_CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEE_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_CredColumn), Me.dt760_032.IVIEE_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEE_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_RimbColumn), Me.dt760_032.IVIEE_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.IVIEE_RimbColumn), value, Me.dt760_032.IVIEE_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEE_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_RimbColumn), Me.dt760_032.IVIEE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEE_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_CompColumn), Me.dt760_032.IVIEE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.IVIEE_CompColumn), value, Me.dt760_032.IVIEE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_CompColumn), Me.dt760_032.IVIEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEE_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_EccColumn), Me.dt760_032.IVIEE_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.IVIEE_EccColumn), value, Me.dt760_032.IVIEE_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEE_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.IVIEE_EccColumn), Me.dt760_032.IVIEE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_DebColumn), Me.dt760_032.T2S_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_DebColumn), value, Me.dt760_032.T2S_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_DebColumn), Me.dt760_032.T2S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_RimbColumn), Me.dt760_032.T2S_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_RimbColumn), value, Me.dt760_032.T2S_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_RimbColumn), Me.dt760_032.T2S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CompColumn), Me.dt760_032.T2S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_CompColumn), value, Me.dt760_032.T2S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CompColumn), Me.dt760_032.T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_EccColumn), Me.dt760_032.T2S_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_EccColumn), value, Me.dt760_032.T2S_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_EccColumn), Me.dt760_032.T2S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CredTraColumn), Me.dt760_032.T2S_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_CredTraColumn), value, Me.dt760_032.T2S_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CredTraColumn), Me.dt760_032.T2S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CredColumn), Me.dt760_032.T2S_CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_CredColumn), value, Me.dt760_032.T2S_CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_CredColumn), Me.dt760_032.T2S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_DI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_DIColumn), Me.dt760_032.T2S_DIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_DIColumn), value, Me.dt760_032.T2S_DIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_DI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_DIColumn), Me.dt760_032.T2S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2S_ImpDebito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_ImpDebitoColumn), Me.dt760_032.T2S_ImpDebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2S_ImpDebitoColumn), value, Me.dt760_032.T2S_ImpDebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2S_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2S_ImpDebitoColumn), Me.dt760_032.T2S_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_DebColumn), Me.dt760_032.T2SB_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_DebColumn), value, Me.dt760_032.T2SB_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_DebColumn), Me.dt760_032.T2SB_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_RimbColumn), Me.dt760_032.T2SB_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_RimbColumn), value, Me.dt760_032.T2SB_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_RimbColumn), Me.dt760_032.T2SB_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CompColumn), Me.dt760_032.T2SB_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_CompColumn), value, Me.dt760_032.T2SB_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CompColumn), Me.dt760_032.T2SB_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_EccColumn), Me.dt760_032.T2SB_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_EccColumn), value, Me.dt760_032.T2SB_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_EccColumn), Me.dt760_032.T2SB_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CredTraColumn), Me.dt760_032.T2SB_CredTraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_CredTraColumn), value, Me.dt760_032.T2SB_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CredTraColumn), Me.dt760_032.T2SB_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2SB_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CredColumn), Me.dt760_032.T2SB_CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_032.T2SB_CredColumn), value, Me.dt760_032.T2SB_CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2SB_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2SB_CredColumn), Me.dt760_032.T2SB_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
