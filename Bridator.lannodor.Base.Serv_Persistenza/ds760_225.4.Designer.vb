Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_225
    Inherits DataSetBase
    
    Partial Public Class _760_225Row
        Inherits DataRowBase
        
        Public Property NX56GN21_ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56GN21_ImpSostColumn), Me.dt760_225.NX56GN21_ImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX56GN21_ImpSostColumn), value, Me.dt760_225.NX56GN21_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX56GN21_ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56GN21_ImpSostColumn), Me.dt760_225.NX56GN21_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX56GC21_ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56GC21_ImpSostColumn), Me.dt760_225.NX56GC21_ImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX56GC21_ImpSostColumn), value, Me.dt760_225.NX56GC21_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX56GC21_ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56GC21_ImpSostColumn), Me.dt760_225.NX56GC21_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX56c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56c4Column), Me.dt760_225.NX56c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX56c4Column), value, Me.dt760_225.NX56c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX56c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX56c4Column), Me.dt760_225.NX56c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezIX_ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIX_ImpSostColumn), Me.dt760_225.SezIX_ImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.SezIX_ImpSostColumn), value, Me.dt760_225.SezIX_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezIX_ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIX_ImpSostColumn), Me.dt760_225.SezIX_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX62c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX62c4Column), Me.dt760_225.NX62c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX62c4Column), value, Me.dt760_225.NX62c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX62c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX62c4Column), Me.dt760_225.NX62c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74_DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74_DaRSColumn), Me.dt760_225.NX74_DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX74_DaRSColumn), value, Me.dt760_225.NX74_DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX74_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74_DaRSColumn), Me.dt760_225.NX74_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74Ded() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74DedColumn), Me.dt760_225.NX74DedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX74DedColumn), value, Me.dt760_225.NX74DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX74Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74DedColumn), Me.dt760_225.NX74DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezXII_Ded() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezXII_DedColumn), Me.dt760_225.SezXII_DedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.SezXII_DedColumn), value, Me.dt760_225.SezXII_DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezXII_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezXII_DedColumn), Me.dt760_225.SezXII_DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX80Ded() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX80DedColumn), Me.dt760_225.NX80DedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX80DedColumn), value, Me.dt760_225.NX80DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX80Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX80DedColumn), Me.dt760_225.NX80DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.Sys_NumArcColumn), Me.dt760_225.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.Sys_NumArcColumn), value, Me.dt760_225.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_225.Sys_IdentityColumn), Me.dt760_225.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.Sys_IdentityColumn), value, Me.dt760_225.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_225.Sys_NumDicColumn), Me.dt760_225.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.Sys_NumDicColumn), value, Me.dt760_225.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
