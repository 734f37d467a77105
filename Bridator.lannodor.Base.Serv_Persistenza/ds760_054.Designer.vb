Option Strict Off
Option Explicit On

Partial Public Class ds760_054
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_054Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_054 As _760_054DataTable
        
        Public ReadOnly Property H9PerdOrd_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9PerdOrd_IresColumn), dt760_054.H9PerdOrd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H9_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9_IresColumn), dt760_054.H9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H9_IresColumn), value, dt760_054.H9_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H9_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9_IresColumn), dt760_054.H9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H9PerditeResidue_Ire() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9PerditeResidue_IreColumn), dt760_054.H9PerditeResidue_IreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H9PerditeResidue_IreColumn), value, dt760_054.H9PerditeResidue_IreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H9PerditeResidue_Ire(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9PerditeResidue_IreColumn), dt760_054.H9PerditeResidue_IreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H9_TrustIll_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9_TrustIll_IresColumn), dt760_054.H9_TrustIll_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H9_TrustIll_IresColumn), value, dt760_054.H9_TrustIll_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H9_TrustIll_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H9_TrustIll_IresColumn), dt760_054.H9_TrustIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H10_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H10_IresColumn), dt760_054.H10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H10_IresColumn), value, dt760_054.H10_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H10_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H10_IresColumn), dt760_054.H10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H11_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H11_IresColumn), dt760_054.H11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H11_IresColumn), value, dt760_054.H11_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H11_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H11_IresColumn), dt760_054.H11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H12PerdPiena_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H12PerdPiena_IresColumn), dt760_054.H12PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H12PerdPiena_IresColumn), value, dt760_054.H12PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H12PerdPiena_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H12PerdPiena_IresColumn), dt760_054.H12PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H12_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H12_IresColumn), dt760_054.H12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H12_IresColumn), value, dt760_054.H12_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H12_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H12_IresColumn), dt760_054.H12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H14_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H14_IresColumn), dt760_054.H14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H14_IresColumn), value, dt760_054.H14_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H14_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H14_IresColumn), dt760_054.H14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H14_TrustPN_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H14_TrustPN_IresColumn), dt760_054.H14_TrustPN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H14_TrustPN_IresColumn), value, dt760_054.H14_TrustPN_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H14_TrustPN_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H14_TrustPN_IresColumn), dt760_054.H14_TrustPN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H15_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H15_IresColumn), dt760_054.H15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H15_IresColumn), value, dt760_054.H15_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H15_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H15_IresColumn), dt760_054.H15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H16Trust_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H16Trust_IresColumn), dt760_054.H16Trust_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H16Trust_IresColumn), value, dt760_054.H16Trust_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H16Trust_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H16Trust_IresColumn), dt760_054.H16Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H16_Ires() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H16_IresColumn), dt760_054.H16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt760_054.H16_IresColumn), value, dt760_054.H16_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H16_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_054.H16_IresColumn), dt760_054.H16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BarStudiSezI() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_054.BarStudiSezIColumn), dt760_054.BarStudiSezIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_054.BarStudiSezIColumn), value, dt760_054.BarStudiSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property BarStudiSezII() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_054.BarStudiSezIIColumn), dt760_054.BarStudiSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_054.BarStudiSezIIColumn), value, dt760_054.BarStudiSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_054.Sys_NumArcColumn), dt760_054.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_054.Sys_NumArcColumn), value, dt760_054.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_054.Sys_IdentityColumn), dt760_054.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt760_054.Sys_IdentityColumn), value, dt760_054.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_054.Sys_NumDicColumn), dt760_054.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt760_054.Sys_NumDicColumn), value, dt760_054.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
