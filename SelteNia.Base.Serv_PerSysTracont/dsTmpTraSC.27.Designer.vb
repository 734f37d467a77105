Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X813ECEntiRow
        Inherits Global.System.Data.DataRow
        
        Private dtX813ECEnti As X813ECEntiDataTable
        
        Public Property X813_EC2_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC2_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC2_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC2_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC2_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC2_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC2_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC2_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC3_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC3_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC3_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC3_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC3_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC3_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC3_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC3_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC4_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC4_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC4_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC4_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC4_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC4_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC4_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC4_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC5_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC5_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC5_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC5_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC5_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC5_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC5_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC5_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC6_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC6_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC6_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC6_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC6_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC6_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC6_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC6_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_Marchi_EccRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_Marchi_EccResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_Marchi_EccResColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_Marchi_EccResColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_Avviam_EccRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_Avviam_EccResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_Avviam_EccResColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_Avviam_EccResColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC8_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC8_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC8_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC8_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC9_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC9_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC9_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC9_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC10_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC10_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC10_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC10_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC11_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC11_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC11_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC11_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC8_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC8_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC8_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC8_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC8_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC8_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC8_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC8_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC9_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC9_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC9_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC9_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC9_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC9_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC9_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC9_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC10_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC10_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC10_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC10_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC10_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC10_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC10_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC10_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC11_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC11_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC11_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC11_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC11_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC11_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC11_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC11_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC13_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC13_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC13_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC13_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC14_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC14_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC14_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC14_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC15_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC15_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC15_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC15_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC16_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC16_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC16_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC16_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC17_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC17_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC17_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC17_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC18_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC18_BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX813ECEnti.X813_EC18_BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC18_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC13_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC13_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC13_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC13_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC13_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC13_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC13_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC13_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC14_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC14_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC14_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC14_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X813_EC14_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC14_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813ECEnti.X813_EC14_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC14_DecColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
