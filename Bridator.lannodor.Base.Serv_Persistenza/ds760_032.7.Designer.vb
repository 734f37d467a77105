Option Strict Off
Option Explicit On

Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property M3S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CredTraColumn), Me.dt760_032.M3S_CredTraColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M3S_CredTraColumn)
                Me.SetField(oRet, value, Me.dt760_032.M3S_CredTraColumn.ColumnName)
                Me(Me.dt760_032.M3S_CredTraColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M3S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M3S_CredTraColumn), Me.dt760_032.M3S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_DebColumn), Me.dt760_032.T_DebColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_DebColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_DebColumn.ColumnName)
                Me(Me.dt760_032.T_DebColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_DebColumn), Me.dt760_032.T_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredColumn), Me.dt760_032.T_CredColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_CredColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_CredColumn.ColumnName)
                Me(Me.dt760_032.T_CredColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredColumn), Me.dt760_032.T_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_RimbColumn), Me.dt760_032.T_RimbColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_RimbColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_RimbColumn.ColumnName)
                Me(Me.dt760_032.T_RimbColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_RimbColumn), Me.dt760_032.T_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CompColumn), Me.dt760_032.T_CompColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_CompColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_CompColumn.ColumnName)
                Me(Me.dt760_032.T_CompColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CompColumn), Me.dt760_032.T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_EccColumn), Me.dt760_032.T_EccColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_EccColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_EccColumn.ColumnName)
                Me(Me.dt760_032.T_EccColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_EccColumn), Me.dt760_032.T_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_ImpSostDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_ImpSostDovColumn), Me.dt760_032.T_ImpSostDovColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_ImpSostDovColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_ImpSostDovColumn.ColumnName)
                Me(Me.dt760_032.T_ImpSostDovColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_ImpSostDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_ImpSostDovColumn), Me.dt760_032.T_ImpSostDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredTraColumn), Me.dt760_032.T_CredTraColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T_CredTraColumn)
                Me.SetField(oRet, value, Me.dt760_032.T_CredTraColumn.ColumnName)
                Me(Me.dt760_032.T_CredTraColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T_CredTraColumn), Me.dt760_032.T_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_DebColumn), Me.dt760_032.T2_DebColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T2_DebColumn)
                Me.SetField(oRet, value, Me.dt760_032.T2_DebColumn.ColumnName)
                Me(Me.dt760_032.T2_DebColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T2_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_DebColumn), Me.dt760_032.T2_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CredColumn), Me.dt760_032.T2_CredColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T2_CredColumn)
                Me.SetField(oRet, value, Me.dt760_032.T2_CredColumn.ColumnName)
                Me(Me.dt760_032.T2_CredColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T2_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CredColumn), Me.dt760_032.T2_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_RimbColumn), Me.dt760_032.T2_RimbColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T2_RimbColumn)
                Me.SetField(oRet, value, Me.dt760_032.T2_RimbColumn.ColumnName)
                Me(Me.dt760_032.T2_RimbColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T2_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_RimbColumn), Me.dt760_032.T2_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CompColumn), Me.dt760_032.T2_CompColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T2_CompColumn)
                Me.SetField(oRet, value, Me.dt760_032.T2_CompColumn.ColumnName)
                Me(Me.dt760_032.T2_CompColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_CompColumn), Me.dt760_032.T2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T2_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_EccColumn), Me.dt760_032.T2_EccColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.T2_EccColumn)
                Me.SetField(oRet, value, Me.dt760_032.T2_EccColumn.ColumnName)
                Me(Me.dt760_032.T2_EccColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property T2_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.T2_EccColumn), Me.dt760_032.T2_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M1_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_DebColumn), Me.dt760_032.M1_DebColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M1_DebColumn)
                Me.SetField(oRet, value, Me.dt760_032.M1_DebColumn.ColumnName)
                Me(Me.dt760_032.M1_DebColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M1_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_DebColumn), Me.dt760_032.M1_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M1_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_RimbColumn), Me.dt760_032.M1_RimbColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M1_RimbColumn)
                Me.SetField(oRet, value, Me.dt760_032.M1_RimbColumn.ColumnName)
                Me(Me.dt760_032.M1_RimbColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M1_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_RimbColumn), Me.dt760_032.M1_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M1_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_CompColumn), Me.dt760_032.M1_CompColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M1_CompColumn)
                Me.SetField(oRet, value, Me.dt760_032.M1_CompColumn.ColumnName)
                Me(Me.dt760_032.M1_CompColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_CompColumn), Me.dt760_032.M1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M1_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_EccColumn), Me.dt760_032.M1_EccColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M1_EccColumn)
                Me.SetField(oRet, value, Me.dt760_032.M1_EccColumn.ColumnName)
                Me(Me.dt760_032.M1_EccColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M1_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M1_EccColumn), Me.dt760_032.M1_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M2_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M2_DebColumn), Me.dt760_032.M2_DebColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M2_DebColumn)
                Me.SetField(oRet, value, Me.dt760_032.M2_DebColumn.ColumnName)
                Me(Me.dt760_032.M2_DebColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M2_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M2_DebColumn), Me.dt760_032.M2_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M2_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M2_CredColumn), Me.dt760_032.M2_CredColumn.ColumnName)
            End Get
            Set
                Dim oRet As Object = Me(Me.dt760_032.M2_CredColumn)
                Me.SetField(oRet, value, Me.dt760_032.M2_CredColumn.ColumnName)
                Me(Me.dt760_032.M2_CredColumn) = oRet
            End Set
        End Property
        
        Public ReadOnly Property M2_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.M2_CredColumn), Me.dt760_032.M2_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
