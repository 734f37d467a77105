Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X806RGEntiRow
        Inherits Global.System.Data.DataRow
        
        Private dtX806RGEnti As X806RGEntiDataTable
        
        Public Property X806_AltreSpLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltreSpLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AltreSpLavDipColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltreSpLavDipColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpeTrasCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpeTrasCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpeTrasCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpeTrasCorrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_G15DiCuiProf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_G15DiCuiProfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_G15DiCuiProfColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_G15DiCuiProfColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_FILLER10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_FILLER10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_FILLER10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_FILLER10Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_G15CoCoCo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_G15CoCoCoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_G15CoCoCoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_G15CoCoCoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_UtiliAssociati() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_UtiliAssociatiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_UtiliAssociatiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_UtiliAssociatiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_QuoteAmmortamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_QuoteAmmortamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_QuoteAmmortamentoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_QuoteAmmortamentoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AmmBeniMobili() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AmmBeniMobiliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AmmBeniMobiliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AmmBeniMobiliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_BeniNoSupEuro516() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_BeniNoSupEuro516Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_BeniNoSupEuro516Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_BeniNoSupEuro516Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_CanoniLocFinanziaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CanoniLocFinanziariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_CanoniLocFinanziariaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CanoniLocFinanziariaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_NumAutoMoto() As String
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_NumAutoMotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX806RGEnti.X806_NumAutoMotoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_NumAutoMotoColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X806_CostiGodiTerzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiGodiTerziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_CostiGodiTerziColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiGodiTerziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_CanoniImmobili() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CanoniImmobiliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_CanoniImmobiliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CanoniImmobiliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_BeniLocNoFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_BeniLocNoFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_BeniLocNoFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_BeniLocNoFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_Filler06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_MinusvOrd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_MinusvOrdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_MinusvOrdColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_MinusvOrdColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_MinusvCessPart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_MinusvCessPartColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_MinusvCessPartColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_MinusvCessPartColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AltreSpPiuEsDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltreSpPiuEsDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AltreSpPiuEsDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltreSpPiuEsDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpeRappDed100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpeRappDed100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpeRappDed100Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpeRappDed100Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpeDedParziale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpeDedParzialeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpeDedParzialeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpeDedParzialeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_Filler13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_Filler13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler13Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpeAlb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpeAlbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpeAlbColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpeAlbColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AltreSpDedRicavi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltreSpDedRicaviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AltreSpDedRicaviColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltreSpDedRicaviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpManutDedEs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpManutDedEsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpManutDedEsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpManutDedEsColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_DedForfAut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_DedForfAutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_DedForfAutColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_DedForfAutColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_DedAutoRegione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_DedAutoRegioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_DedAutoRegioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_DedAutoRegioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_ManFabImmob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ManFabImmobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_ManFabImmobColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ManFabImmobColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpAcqServizi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpAcqServiziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpAcqServiziColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpAcqServiziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_ContrAmmSoci() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ContrAmmSociColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_ContrAmmSociColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ContrAmmSociColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AltriCostiServ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltriCostiServColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AltriCostiServColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltriCostiServColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_CostiGodBeniTerzi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiGodBeniTerziColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_CostiGodBeniTerziColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiGodBeniTerziColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_ContributiSoloLav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ContributiSoloLavColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_ContributiSoloLavColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ContributiSoloLavColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AmmCostiPlur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AmmCostiPlurColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_AmmCostiPlurColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AmmCostiPlurColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
