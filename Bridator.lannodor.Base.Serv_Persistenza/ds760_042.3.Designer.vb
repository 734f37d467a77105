Option Strict Off
Option Explicit On

Partial Public Class ds760_042
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_042Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property L13Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L13SpeColumn), dt760_042.L13SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L13SpeColumn), value, dt760_042.L13SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L13Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L13SpeColumn), dt760_042.L13SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L14RedColumn), dt760_042.L14RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L14RedColumn), value, dt760_042.L14RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L14RedColumn), dt760_042.L14RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L14Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L14SpeColumn), dt760_042.L14SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L14SpeColumn), value, dt760_042.L14SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L14Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L14SpeColumn), dt760_042.L14SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L15RedColumn), dt760_042.L15RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L15RedColumn), value, dt760_042.L15RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L15RedColumn), dt760_042.L15RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L15Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L15SpeColumn), dt760_042.L15SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L15SpeColumn), value, dt760_042.L15SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L15Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L15SpeColumn), dt760_042.L15SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L16RedColumn), dt760_042.L16RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L16RedColumn), value, dt760_042.L16RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L16RedColumn), dt760_042.L16RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L16Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L16SpeColumn), dt760_042.L16SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L16SpeColumn), value, dt760_042.L16SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L16Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L16SpeColumn), dt760_042.L16SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L17DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L17DiCuiColumn), dt760_042.L17DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L17DiCuiColumn), value, dt760_042.L17DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L17DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L17DiCuiColumn), dt760_042.L17DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L17() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L17Column), dt760_042.L17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L17Column), value, dt760_042.L17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L17Column), dt760_042.L17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L18Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L18RedColumn), dt760_042.L18RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L18RedColumn), value, dt760_042.L18RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L18Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L18RedColumn), dt760_042.L18RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L18Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L18SpeColumn), dt760_042.L18SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L18SpeColumn), value, dt760_042.L18SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L18Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L18SpeColumn), dt760_042.L18SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L19Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L19RedColumn), dt760_042.L19RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L19RedColumn), value, dt760_042.L19RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L19Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L19RedColumn), dt760_042.L19RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L19Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L19SpeColumn), dt760_042.L19SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L19SpeColumn), value, dt760_042.L19SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L19Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L19SpeColumn), dt760_042.L19SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L20Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L20RedColumn), dt760_042.L20RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L20RedColumn), value, dt760_042.L20RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L20Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L20RedColumn), dt760_042.L20RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L20Spe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L20SpeColumn), dt760_042.L20SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L20SpeColumn), value, dt760_042.L20SpeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L20Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L20SpeColumn), dt760_042.L20SpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L21Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L21RedColumn), dt760_042.L21RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L21RedColumn), value, dt760_042.L21RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L21Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L21RedColumn), dt760_042.L21RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L21Trust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L21TrustColumn), dt760_042.L21TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L21TrustColumn), value, dt760_042.L21TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L21Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L21TrustColumn), dt760_042.L21TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L22Red() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L22RedColumn), dt760_042.L22RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L22RedColumn), value, dt760_042.L22RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L22Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L22RedColumn), dt760_042.L22RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property L22Trust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L22TrustColumn), dt760_042.L22TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_042.L22TrustColumn), value, dt760_042.L22TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L22Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_042.L22TrustColumn), dt760_042.L22TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_042.Sys_NumArcColumn), dt760_042.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_042.Sys_NumArcColumn), value, dt760_042.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
