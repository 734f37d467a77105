Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds760_122
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    
    Partial Public Class _760_122Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property TN34ImpPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN34ImpPrecColumn), Me.dt760_122.TN34ImpPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN34ImpPrecColumn), Value, Me.dt760_122.TN34ImpPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN34ImpPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN34ImpPrecColumn), Me.dt760_122.TN34ImpPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN34ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN34ImpEstColumn), Me.dt760_122.TN34ImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN34ImpEstColumn), Value, Me.dt760_122.TN34ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN34ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN34ImpEstColumn), Me.dt760_122.TN34ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S113() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S113Column), Me.dt760_122.S113Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.S113Column), Value, Me.dt760_122.S113Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S113(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S113Column), Me.dt760_122.S113Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S166c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c1Column), Me.dt760_122.S166c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.S166c1Column), Value, Me.dt760_122.S166c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S166c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c1Column), Me.dt760_122.S166c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S166c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c2Column), Me.dt760_122.S166c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.S166c2Column), Value, Me.dt760_122.S166c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S166c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c2Column), Me.dt760_122.S166c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S166c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c3Column), Me.dt760_122.S166c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.S166c3Column), Value, Me.dt760_122.S166c3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S166c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S166c3Column), Me.dt760_122.S166c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_DaRJ_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRJ_IresColumn), Me.dt760_122.TN1_DaRJ_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_DaRJ_IresColumn), Value, Me.dt760_122.TN1_DaRJ_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_DaRJ_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRJ_IresColumn), Me.dt760_122.TN1_DaRJ_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRF_IresColumn), Me.dt760_122.TN1_DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_DaRF_IresColumn), Value, Me.dt760_122.TN1_DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRF_IresColumn), Me.dt760_122.TN1_DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_DaRF73_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRF73_IresColumn), Me.dt760_122.TN1_DaRF73_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_DaRF73_IresColumn), Value, Me.dt760_122.TN1_DaRF73_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_DaRF73_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRF73_IresColumn), Me.dt760_122.TN1_DaRF73_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1DivMan_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivMan_IresColumn), Me.dt760_122.TN1DivMan_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1DivMan_IresColumn), Value, Me.dt760_122.TN1DivMan_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1DivMan_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivMan_IresColumn), Me.dt760_122.TN1DivMan_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1Div_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1Div_IresColumn), Me.dt760_122.TN1Div_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1Div_IresColumn), Value, Me.dt760_122.TN1Div_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1Div_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1Div_IresColumn), Me.dt760_122.TN1Div_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_Legge112Man_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112Man_IresColumn), Me.dt760_122.TN1_Legge112Man_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_Legge112Man_IresColumn), Value, Me.dt760_122.TN1_Legge112Man_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_Legge112Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112Man_IresColumn), Me.dt760_122.TN1_Legge112Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_Legge112_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112_IresColumn), Me.dt760_122.TN1_Legge112_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_Legge112_IresColumn), Value, Me.dt760_122.TN1_Legge112_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_Legge112_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112_IresColumn), Me.dt760_122.TN1_Legge112_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_Liber_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Liber_IresColumn), Me.dt760_122.TN1_Liber_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_Liber_IresColumn), Value, Me.dt760_122.TN1_Liber_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_Liber_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Liber_IresColumn), Me.dt760_122.TN1_Liber_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_IresColumn), Me.dt760_122.TN1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN1_IresColumn), Value, Me.dt760_122.TN1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_IresColumn), Me.dt760_122.TN1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN2PerdEs_Rip_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEs_Rip_IresColumn), Me.dt760_122.TN2PerdEs_Rip_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN2PerdEs_Rip_IresColumn), Value, Me.dt760_122.TN2PerdEs_Rip_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN2PerdEs_Rip_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEs_Rip_IresColumn), Me.dt760_122.TN2PerdEs_Rip_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN2_DaRJ_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2_DaRJ_IresColumn), Me.dt760_122.TN2_DaRJ_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN2_DaRJ_IresColumn), Value, Me.dt760_122.TN2_DaRJ_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN2_DaRJ_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2_DaRJ_IresColumn), Me.dt760_122.TN2_DaRJ_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN2DaRF58_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF58_IresColumn), Me.dt760_122.TN2DaRF58_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN2DaRF58_IresColumn), Value, Me.dt760_122.TN2DaRF58_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TN2DaRF58_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF58_IresColumn), Me.dt760_122.TN2DaRF58_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TN2DaRF60_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF60_IresColumn), Me.dt760_122.TN2DaRF60_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_122.TN2DaRF60_IresColumn), Value, Me.dt760_122.TN2DaRF60_IresColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
