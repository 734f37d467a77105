' Adds typed Integer properties for the Sys_Identity and Sys_NumDic columns to the row class; each
' getter reads its cell through GetFieldInt, and each setter writes through SetField, both given
' the same column object's name.
Partial Class ds760_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property [Sys_Identity]() As Integer
            Get
                ' The cell and the name both come from dt760_155's column object, so the two can't
                ' drift apart.
                Return GetFieldInt(Me(dt760_155.Sys_IdentityColumn), dt760_155.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_155.Sys_IdentityColumn), value, dt760_155.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property [Sys_NumDic]() As Integer
            Get
                Return GetFieldInt(Me(dt760_155.Sys_NumDicColumn), dt760_155.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_155.Sys_NumDicColumn), value, dt760_155.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
