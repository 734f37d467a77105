Option Strict Off
Option Explicit On

Partial Public Class ds760_031
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_031Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property EC18_Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC18_ManColumn), Me.dt760_031.EC18_ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC18_ManColumn), value, Me.dt760_031.EC18_ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EC18_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_031.EC18_ManColumn), Me.dt760_031.EC18_ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC13_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC13_BarColumn), Me.dt760_031.EC13_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC13_BarColumn), value, Me.dt760_031.EC13_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC14_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC14_BarColumn), Me.dt760_031.EC14_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC14_BarColumn), value, Me.dt760_031.EC14_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC15_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC15_BarColumn), Me.dt760_031.EC15_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC15_BarColumn), value, Me.dt760_031.EC15_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC16_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC16_BarColumn), Me.dt760_031.EC16_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC16_BarColumn), value, Me.dt760_031.EC16_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC17_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC17_BarColumn), Me.dt760_031.EC17_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC17_BarColumn), value, Me.dt760_031.EC17_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC18_Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.EC18_BarColumn), Me.dt760_031.EC18_BarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.EC18_BarColumn), value, Me.dt760_031.EC18_BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.ForzaDatiColumn), Me.dt760_031.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.ForzaDatiColumn), value, Me.dt760_031.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_031.Sys_NumArcColumn), Me.dt760_031.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.Sys_NumArcColumn), value, Me.dt760_031.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_031.Sys_IdentityColumn), Me.dt760_031.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.Sys_IdentityColumn), value, Me.dt760_031.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_031.Sys_NumDicColumn), Me.dt760_031.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_031.Sys_NumDicColumn), value, Me.dt760_031.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
