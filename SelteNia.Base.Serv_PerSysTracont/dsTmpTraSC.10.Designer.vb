Option Strict Off

Imports System


Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_S115c11 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S115c11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S115c11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S115c11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c5 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c9 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c9Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisCap_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisCap_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisCap_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisCap_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisEx170_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisEx170_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisEx170_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisEx170_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiTrasp_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti2007_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2007_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti2007_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2007_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti2016_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2016_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti2016_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2016_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiAnteSIIQ_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiSIIQ_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisLoc_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisLoc_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisLoc_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisLoc_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisSosp_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisSosp_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisSosp_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisSosp_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c6 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c7 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c7Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c7Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c10 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c10Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CapSoc_c11 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CapSoc_c11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CapSoc_c11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CapSoc_c11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisCap_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisCap_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisCap_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisCap_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisCap_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisCap_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisCap_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisCap_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisEx170_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisEx170_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisEx170_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisEx170_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiTrasp_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiTrasp_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiTrasp_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti2007_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2007_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti2007_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2007_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUti2016_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUti2016_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUti2016_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUti2016_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiAnteSIIQ_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiAnteSIIQ_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiSIIQ_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisUtiSIIQ_c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisUtiSIIQ_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisLoc_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisLoc_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RisLoc_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisLoc_c2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
