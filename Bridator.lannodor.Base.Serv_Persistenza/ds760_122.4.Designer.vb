Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_122Row
        Inherits DataRowBase
        
        Public Property Tot_S1_Cod69() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod69Column), Me.dt760_122.Tot_S1_Cod69Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod69Column), value, dt760_122.Tot_S1_Cod69Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod69(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod69Column), Me.dt760_122.Tot_S1_Cod69Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod70() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod70Column), Me.dt760_122.Tot_S1_Cod70Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod70Column), value, dt760_122.Tot_S1_Cod70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod70(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod70Column), Me.dt760_122.Tot_S1_Cod70Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod71() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod71Column), Me.dt760_122.Tot_S1_Cod71Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod71Column), value, dt760_122.Tot_S1_Cod71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod71(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod71Column), Me.dt760_122.Tot_S1_Cod71Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod72() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod72Column), Me.dt760_122.Tot_S1_Cod72Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod72Column), value, dt760_122.Tot_S1_Cod72Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod72(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod72Column), Me.dt760_122.Tot_S1_Cod72Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod73() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod73Column), Me.dt760_122.Tot_S1_Cod73Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod73Column), value, dt760_122.Tot_S1_Cod73Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod73(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod73Column), Me.dt760_122.Tot_S1_Cod73Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod74() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod74Column), Me.dt760_122.Tot_S1_Cod74Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod74Column), value, dt760_122.Tot_S1_Cod74Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod74(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod74Column), Me.dt760_122.Tot_S1_Cod74Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod75() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod75Column), Me.dt760_122.Tot_S1_Cod75Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod75Column), value, dt760_122.Tot_S1_Cod75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod75(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod75Column), Me.dt760_122.Tot_S1_Cod75Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod77() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod77Column), Me.dt760_122.Tot_S1_Cod77Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod77Column), value, dt760_122.Tot_S1_Cod77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod77(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod77Column), Me.dt760_122.Tot_S1_Cod77Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod78() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod78Column), Me.dt760_122.Tot_S1_Cod78Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod78Column), value, dt760_122.Tot_S1_Cod78Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod78(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod78Column), Me.dt760_122.Tot_S1_Cod78Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod80() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod80Column), Me.dt760_122.Tot_S1_Cod80Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod80Column), value, dt760_122.Tot_S1_Cod80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod80(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod80Column), Me.dt760_122.Tot_S1_Cod80Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod81() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod81Column), Me.dt760_122.Tot_S1_Cod81Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod81Column), value, dt760_122.Tot_S1_Cod81Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod81(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod81Column), Me.dt760_122.Tot_S1_Cod81Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod85() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod85Column), Me.dt760_122.Tot_S1_Cod85Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod85Column), value, dt760_122.Tot_S1_Cod85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod85(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod85Column), Me.dt760_122.Tot_S1_Cod85Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod86() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod86Column), Me.dt760_122.Tot_S1_Cod86Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod86Column), value, dt760_122.Tot_S1_Cod86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod86(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod86Column), Me.dt760_122.Tot_S1_Cod86Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod87() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod87Column), Me.dt760_122.Tot_S1_Cod87Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod87Column), value, dt760_122.Tot_S1_Cod87Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod87(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod87Column), Me.dt760_122.Tot_S1_Cod87Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod88() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod88Column), Me.dt760_122.Tot_S1_Cod88Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod88Column), value, dt760_122.Tot_S1_Cod88Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod88(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod88Column), Me.dt760_122.Tot_S1_Cod88Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod89() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod89Column), Me.dt760_122.Tot_S1_Cod89Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod89Column), value, dt760_122.Tot_S1_Cod89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod89(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod89Column), Me.dt760_122.Tot_S1_Cod89Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod90() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod90Column), Me.dt760_122.Tot_S1_Cod90Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod90Column), value, dt760_122.Tot_S1_Cod90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod90(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod90Column), Me.dt760_122.Tot_S1_Cod90Column.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property Tot_S1_Cod93() As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod93Column), Me.dt760_122.Tot_S1_Cod93Column.ColumnName, False))
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_Cod93Column), value, dt760_122.Tot_S1_Cod93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod93(bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Of Object)(Me(Me.dt760_122.Tot_S1_Cod93Column), Me.dt760_122.Tot_S1_Cod93Column.ColumnName, bolNegative))
            End Get
        End Property
        
    End Class
    
End Class
