Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_021
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_021Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_021 As _760_021DataTable
        
        Public Overloads Property C6VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal42Column), Me.dt760_021.C6VarDimVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal42Column), value, Me.dt760_021.C6VarDimVal42Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal42Column), Me.dt760_021.C6VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod43Column), Me.dt760_021.C6VarDimCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod43Column), value, Me.dt760_021.C6VarDimCod43Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal43Column), Me.dt760_021.C6VarDimVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal43Column), value, Me.dt760_021.C6VarDimVal43Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal43Column), Me.dt760_021.C6VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod44Column), Me.dt760_021.C6VarDimCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod44Column), value, Me.dt760_021.C6VarDimCod44Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal44Column), Me.dt760_021.C6VarDimVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal44Column), value, Me.dt760_021.C6VarDimVal44Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal44Column), Me.dt760_021.C6VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod45Column), Me.dt760_021.C6VarDimCod45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod45Column), value, Me.dt760_021.C6VarDimCod45Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal45Column), Me.dt760_021.C6VarDimVal45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal45Column), value, Me.dt760_021.C6VarDimVal45Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal45Column), Me.dt760_021.C6VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod46Column), Me.dt760_021.C6VarDimCod46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod46Column), value, Me.dt760_021.C6VarDimCod46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal46Column), Me.dt760_021.C6VarDimVal46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal46Column), value, Me.dt760_021.C6VarDimVal46Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal46Column), Me.dt760_021.C6VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod47Column), Me.dt760_021.C6VarDimCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod47Column), value, Me.dt760_021.C6VarDimCod47Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal47Column), Me.dt760_021.C6VarDimVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal47Column), value, Me.dt760_021.C6VarDimVal47Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal47Column), Me.dt760_021.C6VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod48() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod48Column), Me.dt760_021.C6VarDimCod48Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod48Column), value, Me.dt760_021.C6VarDimCod48Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal48() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal48Column), Me.dt760_021.C6VarDimVal48Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal48Column), value, Me.dt760_021.C6VarDimVal48Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal48Column), Me.dt760_021.C6VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod49Column), Me.dt760_021.C6VarDimCod49Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod49Column), value, Me.dt760_021.C6VarDimCod49Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal49() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal49Column), Me.dt760_021.C6VarDimVal49Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal49Column), value, Me.dt760_021.C6VarDimVal49Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal49Column), Me.dt760_021.C6VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod50() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod50Column), Me.dt760_021.C6VarDimCod50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod50Column), value, Me.dt760_021.C6VarDimCod50Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal50Column), Me.dt760_021.C6VarDimVal50Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal50Column), value, Me.dt760_021.C6VarDimVal50Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal50Column), Me.dt760_021.C6VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C6VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod99Column), Me.dt760_021.C6VarDimCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimCod99Column), value, Me.dt760_021.C6VarDimCod99Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property C6VarDimVal99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal99Column), Me.dt760_021.C6VarDimVal99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6VarDimVal99Column), value, Me.dt760_021.C6VarDimVal99Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal99Column), Me.dt760_021.C6VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6Column), Me.dt760_021.C6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C6Column), value, Me.dt760_021.C6Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6Column), Me.dt760_021.C6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C7Column), Me.dt760_021.C7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C7Column), value, Me.dt760_021.C7Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C7Column), Me.dt760_021.C7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdIll() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.PerdIllColumn), Me.dt760_021.PerdIllColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.PerdIllColumn), value, Me.dt760_021.PerdIllColumn.ColumnName)
            End Set
        End Property
        
        Public Property C8Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C8TrustColumn), Me.dt760_021.C8TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_021.C8TrustColumn), value, Me.dt760_021.C8TrustColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
