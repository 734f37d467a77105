' Adds typed Integer properties to _760_029Row; each one reads and writes its own column, which it
' looks up through the row's dt760_029 member.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase


    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Sys_Identity() As Integer
            Get
                ' If this cell holds DBNull, the CType cast throws InvalidCastException, so the
                ' column must be assigned before it is read.
                Return CType(Me(Me.dt760_029.Sys_IdentityColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.dt760_029.Sys_IdentityColumn) = Value
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return CType(Me(Me.dt760_029.Sys_NumDicColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.dt760_029.Sys_NumDicColumn) = Value
            End Set
        End Property

    End Class

End Class
