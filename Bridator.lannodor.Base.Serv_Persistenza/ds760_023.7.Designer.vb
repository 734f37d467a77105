Option Strict Off
Option Explicit On

Partial Public Class ds760_023
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_023Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Of Object)(Me(Me.dt760_023.Sys_IdentityColumn), Me.dt760_023.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_023.Sys_IdentityColumn), value, Me.dt760_023.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Of Object)(Me(Me.dt760_023.Sys_NumDicColumn), Me.dt760_023.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_023.Sys_NumDicColumn), value, Me.dt760_023.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
