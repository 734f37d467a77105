Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimVal19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal19Column), Me.dt760_072.VarDimVal19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal19Column), value, Me.dt760_072.VarDimVal19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal19Column), Me.dt760_072.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod20() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod20Column), Me.dt760_072.VarDimCod20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod20Column), value, Me.dt760_072.VarDimCod20Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal20Column), Me.dt760_072.VarDimVal20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal20Column), value, Me.dt760_072.VarDimVal20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal20Column), Me.dt760_072.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod21Column), Me.dt760_072.VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod21Column), value, Me.dt760_072.VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal21Column), Me.dt760_072.VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal21Column), value, Me.dt760_072.VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal21Column), Me.dt760_072.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod22Column), Me.dt760_072.VarDimCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod22Column), value, Me.dt760_072.VarDimCod22Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal22Column), Me.dt760_072.VarDimVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal22Column), value, Me.dt760_072.VarDimVal22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal22Column), Me.dt760_072.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod24Column), Me.dt760_072.VarDimCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod24Column), value, Me.dt760_072.VarDimCod24Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal24Column), Me.dt760_072.VarDimVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal24Column), value, Me.dt760_072.VarDimVal24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal24Column), Me.dt760_072.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod25Column), Me.dt760_072.VarDimCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod25Column), value, Me.dt760_072.VarDimCod25Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal25Column), Me.dt760_072.VarDimVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal25Column), value, Me.dt760_072.VarDimVal25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal25Column), Me.dt760_072.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod27Column), Me.dt760_072.VarDimCod27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod27Column), value, Me.dt760_072.VarDimCod27Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal27Column), Me.dt760_072.VarDimVal27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal27Column), value, Me.dt760_072.VarDimVal27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal27Column), Me.dt760_072.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod28Column), Me.dt760_072.VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod28Column), value, Me.dt760_072.VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal28Column), Me.dt760_072.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal28Column), value, Me.dt760_072.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal28Column), Me.dt760_072.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod29Column), Me.dt760_072.VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod29Column), value, Me.dt760_072.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal29Column), Me.dt760_072.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal29Column), value, Me.dt760_072.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal29Column), Me.dt760_072.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod30() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod30Column), Me.dt760_072.VarDimCod30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod30Column), value, Me.dt760_072.VarDimCod30Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal30Column), Me.dt760_072.VarDimVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal30Column), value, Me.dt760_072.VarDimVal30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal30Column), Me.dt760_072.VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod31() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod31Column), Me.dt760_072.VarDimCod31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod31Column), value, Me.dt760_072.VarDimCod31Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal31Column), Me.dt760_072.VarDimVal31Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal31Column), value, Me.dt760_072.VarDimVal31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal31Column), Me.dt760_072.VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod32() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod32Column), Me.dt760_072.VarDimCod32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod32Column), value, Me.dt760_072.VarDimCod32Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal32Column), Me.dt760_072.VarDimVal32Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal32Column), value, Me.dt760_072.VarDimVal32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal32Column), Me.dt760_072.VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
