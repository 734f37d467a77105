Option Strict Off
Option Explicit On

Partial Public Class ds760_049
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_049Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property TotImpDebVersF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotImpDebVersF24Column), Me.dt760_049.TotImpDebVersF24Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.TotImpDebVersF24Column), value, Me.dt760_049.TotImpDebVersF24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotImpDebVersF24( byVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotImpDebVersF24Column), Me.dt760_049.TotImpDebVersF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotImpDebVersTes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotImpDebVersTesColumn), Me.dt760_049.TotImpDebVersTesColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.TotImpDebVersTesColumn), value, Me.dt760_049.TotImpDebVersTesColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotImpDebVersTes( byVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotImpDebVersTesColumn), Me.dt760_049.TotImpDebVersTesColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModIS240() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_049.NumModIS240Column), Me.dt760_049.NumModIS240Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.NumModIS240Column), value, Me.dt760_049.NumModIS240Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property NumRighiMeccFront() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.NumRighiMeccFrontColumn), Me.dt760_049.NumRighiMeccFrontColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.NumRighiMeccFrontColumn), value, Me.dt760_049.NumRighiMeccFrontColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NumRighiMeccFront( byVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.NumRighiMeccFrontColumn), Me.dt760_049.NumRighiMeccFrontColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property IK19PatentBox() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19PatentBoxColumn), Me.dt760_049.IK19PatentBoxColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.IK19PatentBoxColumn), value, Me.dt760_049.IK19PatentBoxColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property IK19PatentBox( byVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK19PatentBoxColumn), Me.dt760_049.IK19PatentBoxColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AssImpUnica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_049.AssImpUnicaColumn), Me.dt760_049.AssImpUnicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.AssImpUnicaColumn), value, Me.dt760_049.AssImpUnicaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_049.Sys_NumArcColumn), Me.dt760_049.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.Sys_NumArcColumn), value, Me.dt760_049.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_049.Sys_IdentityColumn), Me.dt760_049.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.Sys_IdentityColumn), value, Me.dt760_049.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_049.Sys_NumDicColumn), Me.dt760_049.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_049.Sys_NumDicColumn), value, Me.dt760_049.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
