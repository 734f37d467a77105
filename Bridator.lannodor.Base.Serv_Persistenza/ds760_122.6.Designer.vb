Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase

    
    Partial Public Class _760_122Row
        Inherits DataRowBase
        
        Public Property Tot_S1_CodG4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG4Column), Me.dt760_122.Tot_S1_CodG4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodG4Column), value, Me.dt760_122.Tot_S1_CodG4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodG4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodG4Column), Me.dt760_122.Tot_S1_CodG4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U26_c1_Cod23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U26_c1_Cod23Column), Me.dt760_122.Tot_U26_c1_Cod23Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_U26_c1_Cod23Column), value, Me.dt760_122.Tot_U26_c1_Cod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U26_c1_Cod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U26_c1_Cod23Column), Me.dt760_122.Tot_U26_c1_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U26_c2_Cod23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U26_c2_Cod23Column), Me.dt760_122.Tot_U26_c2_Cod23Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_U26_c2_Cod23Column), value, Me.dt760_122.Tot_U26_c2_Cod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U26_c2_Cod23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U26_c2_Cod23Column), Me.dt760_122.Tot_U26_c2_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U36_Int_Cod76() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U36_Int_Cod76Column), Me.dt760_122.Tot_U36_Int_Cod76Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_U36_Int_Cod76Column), value, Me.dt760_122.Tot_U36_Int_Cod76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U36_Int_Cod76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U36_Int_Cod76Column), Me.dt760_122.Tot_U36_Int_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U36_Cap_Cod76() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U36_Cap_Cod76Column), Me.dt760_122.Tot_U36_Cap_Cod76Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_U36_Cap_Cod76Column), value, Me.dt760_122.Tot_U36_Cap_Cod76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U36_Cap_Cod76(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U36_Cap_Cod76Column), Me.dt760_122.Tot_U36_Cap_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U406_Cod99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U406_Cod99Column), Me.dt760_122.Tot_U406_Cod99Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_U406_Cod99Column), value, Me.dt760_122.Tot_U406_Cod99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U406_Cod99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_U406_Cod99Column), Me.dt760_122.Tot_U406_Cod99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12DaRQ43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ43Column), Me.dt760_122.TN12DaRQ43Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12DaRQ43Column), value, Me.dt760_122.TN12DaRQ43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12DaRQ43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ43Column), Me.dt760_122.TN12DaRQ43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12DaRQ62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ62Column), Me.dt760_122.TN12DaRQ62Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12DaRQ62Column), value, Me.dt760_122.TN12DaRQ62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12DaRQ62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ62Column), Me.dt760_122.TN12DaRQ62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSpeseVeicEle_III() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TotSpeseVeicEle_IIIColumn), Me.dt760_122.TotSpeseVeicEle_IIIColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TotSpeseVeicEle_IIIColumn), value, Me.dt760_122.TotSpeseVeicEle_IIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSpeseVeicEle_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TotSpeseVeicEle_IIIColumn), Me.dt760_122.TotSpeseVeicEle_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12DaRQ43_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ43_IresColumn), Me.dt760_122.TN12DaRQ43_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12DaRQ43_IresColumn), value, Me.dt760_122.TN12DaRQ43_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12DaRQ43_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ43_IresColumn), Me.dt760_122.TN12DaRQ43_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12DaRQ62_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ62_IresColumn), Me.dt760_122.TN12DaRQ62_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12DaRQ62_IresColumn), value, Me.dt760_122.TN12DaRQ62_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12DaRQ62_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRQ62_IresColumn), Me.dt760_122.TN12DaRQ62_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12_DaCE_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12_DaCE_IresColumn), Me.dt760_122.TN12_DaCE_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12_DaCE_IresColumn), value, Me.dt760_122.TN12_DaCE_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12_DaCE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12_DaCE_IresColumn), Me.dt760_122.TN12_DaCE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRF_IresColumn), Me.dt760_122.TN12DaRF_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12DaRF_IresColumn), value, Me.dt760_122.TN12DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12DaRF_IresColumn), Me.dt760_122.TN12DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12Altri_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12Altri_IresColumn), Me.dt760_122.TN12Altri_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12Altri_IresColumn), value, Me.dt760_122.TN12Altri_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12Altri_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12Altri_IresColumn), Me.dt760_122.TN12Altri_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN12_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12_IresColumn), Me.dt760_122.TN12_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN12_IresColumn), value, Me.dt760_122.TN12_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN12_IresColumn), Me.dt760_122.TN12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrec3Column), Me.dt760_122.S291PerPrec3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.S291PerPrec3Column), value, Me.dt760_122.S291PerPrec3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrec3Column), Me.dt760_122.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrec2Column), Me.dt760_122.S291PerPrec2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.S291PerPrec2Column), value, Me.dt760_122.S291PerPrec2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrec2Column), Me.dt760_122.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrecColumn), Me.dt760_122.S291PerPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.S291PerPrecColumn), value, Me.dt760_122.S291PerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.S291PerPrecColumn), Me.dt760_122.S291PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
