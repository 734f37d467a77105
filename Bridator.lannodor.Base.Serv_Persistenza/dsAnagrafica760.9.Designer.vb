Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.Sys_NumArcColumn),Me.dt760_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me(Me.dt760_001.Sys_NumArcColumn) = value
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_001.Sys_IdentityColumn),Me.dt760_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me(Me.dt760_001.Sys_IdentityColumn) = value
            End Set
        End Property
        
        Public Function Get760_088Rows() As _760_088Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("760_001760_088")),_760_088Row())
        End Function
        
        Public Function Get760_100Rows() As _760_100Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("760_001760_100")),_760_100Row())
        End Function
        
    End Class
    
End Class
