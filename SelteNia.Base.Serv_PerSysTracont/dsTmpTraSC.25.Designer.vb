Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X812ECSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X812_EC15_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC15_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC15_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC15_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC15_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC15_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC15_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC15_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC16_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC16_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC16_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC16_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC16_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC16_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC16_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC16_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC17_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC17_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC17_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC17_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC17_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC17_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC17_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC17_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC18_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC18_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC18_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC18_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC18_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC18_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC18_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC18_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC1_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC1_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC1_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC1_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC1_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC1_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC1_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC1_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC2_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC2_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC2_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC2_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC2_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC2_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC2_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC2_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC3_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC3_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC3_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC3_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC3_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC3_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC3_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC3_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC4_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC4_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC4_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC4_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC4_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC4_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC4_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC4_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC5_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC5_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC5_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC5_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC5_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC5_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC5_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC5_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC6_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC6_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC6_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC6_ValCivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC6_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC6_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC6_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC6_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC8_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC8_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC8_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC8_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC8_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC8_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC8_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC8_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC9_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC9_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC9_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC9_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC9_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC9_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC9_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC9_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC10_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC10_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC10_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC10_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC10_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC10_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC10_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC10_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC11_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC11_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC11_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC11_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC11_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC11_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC11_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC11_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC13_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC13_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC13_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC13_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC13_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC13_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC13_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC13_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC14_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC14_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC14_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC14_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC14_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC14_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC14_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC14_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X812_EC15_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX812ECSoc.X812_EC15_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX812ECSoc.X812_EC15_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX812ECSoc.X812_EC15_ManColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
