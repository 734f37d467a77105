Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Public Partial Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property EsoneroVC_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.EsoneroVC_IRAPColumn), Me.dt760_088.EsoneroVC_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.EsoneroVC_IRAPColumn), value, Me.dt760_088.EsoneroVC_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEsoneroVC_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.FlagEsoneroVC_IRAPColumn), Me.dt760_088.FlagEsoneroVC_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.FlagEsoneroVC_IRAPColumn), value, Me.dt760_088.FlagEsoneroVC_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarImpPDSColumn), Me.dt760_088.DatVarImpPDSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarImpPDSColumn), value, Me.dt760_088.DatVarImpPDSColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarImpPDSColumn), Me.dt760_088.OraVarImpPDSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarImpPDSColumn), value, Me.dt760_088.OraVarImpPDSColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpPDSYesColumn), Me.dt760_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpPDSYesColumn), value, Me.dt760_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpPDSNoColumn), Me.dt760_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpPDSNoColumn), value, Me.dt760_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpPDSUnNecColumn), Me.dt760_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpPDSUnNecColumn), value, Me.dt760_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpPDSEseguito() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ImpPDSEseguitoColumn), Me.dt760_088.ImpPDSEseguitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ImpPDSEseguitoColumn), value, Me.dt760_088.ImpPDSEseguitoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Sys_NumArcColumn), Me.dt760_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Sys_NumArcColumn), value, Me.dt760_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_088.Sys_IdentityColumn), Me.dt760_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Sys_IdentityColumn), value, Me.dt760_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_088.Sys_NumDicColumn), Me.dt760_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.Sys_NumDicColumn), value, Me.dt760_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property _760_001RowParent() As _760_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("760_001760_088")),_760_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("760_001760_088"))
            End Set
        End Property
    End Class
    
End Class
