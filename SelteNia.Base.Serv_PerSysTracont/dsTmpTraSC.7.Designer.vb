Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_S20_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S20_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S20_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S20_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S20_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S20_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S20_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S20_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S21_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S21_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S21_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S21_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S21_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S21_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S22_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S22_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S22_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S22_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S22_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S22_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S22_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S22_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S23_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S23_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S23_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S23_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S23_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S23_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S23_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S23_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S24_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S24_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S24_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S24_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S24_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S24_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S24_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S24_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25A_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25A_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25A_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25A_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25A_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25A_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25A_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25A_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25B_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25B_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25B_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25B_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25B_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25B_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25B_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25B_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25C_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25C_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25C_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25C_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25C_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25C_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25C_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25C_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25D_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25D_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25D_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25D_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25D_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25D_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25D_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25D_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25E_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25E_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25E_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25E_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S25E_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S25E_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S25E_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25E_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S35_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S35_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S35_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S35_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S35_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S35_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S35_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S35_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S36_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S36_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S36_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S36_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S36_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S36_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S36_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S36_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S37_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S37_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S37_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S37_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S37_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S37_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S37_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S37_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S38_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S38_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S38_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S38_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S38_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S38_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S38_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S38_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S39_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S39_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S39_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S39_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S39_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S39_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S39_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S39_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S40_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S40_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S40_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S40_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S40_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S40_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S40_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S40_c2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
