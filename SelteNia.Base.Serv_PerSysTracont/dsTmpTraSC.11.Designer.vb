Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_IrapInd_Coop() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IrapInd_CoopColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_IrapInd_CoopColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IrapInd_CoopColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RivalSoc_Coop() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RivalSoc_CoopColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RivalSoc_CoopColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RivalSoc_CoopColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_SommeRist_Coop() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SommeRist_CoopColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_SommeRist_CoopColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SommeRist_CoopColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RipDatiContStudi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RipDatiContStudiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_RipDatiContStudiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RipDatiContStudiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ricavi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicaviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RicaviColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicaviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RicaviLettF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicaviLettFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RicaviLettFColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicaviLettFColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriProvRic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriProvRicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltriProvRicColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriProvRicColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IncrLavInt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IncrLavIntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_IncrLavIntColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IncrLavIntColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriCompPosImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriCompPosImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltriCompPosImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriCompPosImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler05Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsIniOpere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsIniOpereColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsIniOpereColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsIniOpereColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler08Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler08Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RimFinOpere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RimFinOpereColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RimFinOpereColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RimFinOpereColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RicAggioFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicAggioFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RicAggioFissoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicAggioFissoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsIniAggFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsIniAggFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsIniAggFissoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsIniAggFissoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RimFinAggFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RimFinAggFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RimFinAggFissoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RimFinAggFissoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CostiAggFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiAggFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_CostiAggFissoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiAggFissoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_BeniDistrAggio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_BeniDistrAggioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_BeniDistrAggioColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_BeniDistrAggioColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsIniMerci_Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsIniMerci_TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsIniMerci_TotColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsIniMerci_TotColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RimFinMerci_Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RimFinMerci_TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RimFinMerci_TotColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RimFinMerci_TotColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CostiMatPrime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiMatPrimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_CostiMatPrimeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiMatPrimeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CostiProdServ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiProdServColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_CostiProdServColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiProdServColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler10Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_ContrAmmSoci() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ContrAmmSociColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_ContrAmmSociColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ContrAmmSociColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriCostiServ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriCostiServColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltriCostiServColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriCostiServColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_LeasingBeniMob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_LeasingBeniMobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_LeasingBeniMobColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_LeasingBeniMobColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_GodBMobNoFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_GodBMobNoFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_GodBMobNoFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_GodBMobNoFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CanoniB_Strum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CanoniB_StrumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_CanoniB_StrumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CanoniB_StrumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriCostiGodBeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriCostiGodBeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltriCostiGodBeniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriCostiGodBeniColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltreSpProfEst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpProfEstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpProfEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpProfEstColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler12Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
