Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        
        Public Property X802_AltreSpCoCoCo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpCoCoCoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpCoCoCoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpCoCoCoColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltreSpLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpLavDipColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpLavDipColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AmmBeniStrum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmBeniStrumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmBeniStrumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmBeniStrumColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_SpBeni516Euro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpBeni516EuroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpBeni516EuroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpBeni516EuroColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltreQuoteAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreQuoteAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreQuoteAmmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreQuoteAmmColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Accantonamenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AccantonamentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AccantonamentiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AccantonamentiColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AbRivisteGiornali() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AbRivisteGiornaliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AbRivisteGiornaliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AbRivisteGiornaliColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AssSoloLavoro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AssSoloLavoroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AssSoloLavoroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AssSoloLavoroColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Trasferimenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TrasferimentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TrasferimentiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TrasferimentiColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_MinusvalenzeF23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_MinusvalenzeF23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_MinusvalenzeF23Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_MinusvalenzeF23Column) = value
                End If
            End Set
        End Property

        
        Public Property X802_AccTFRFondi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AccTFRFondiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AccTFRFondiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AccTFRFondiColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_ImpIndirEsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ImpIndirEsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ImpIndirEsCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ImpIndirEsCorrColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_ErogLibDaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ErogLibDaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ErogLibDaContabColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ErogLibDaContabColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_CostiEsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiEsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CostiEsCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiEsCorrColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltriCompNeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriCompNegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriCompNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriCompNegColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Ind_RicAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Ind_RicAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Ind_RicAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Ind_RicAltroColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Ind_RicRemTit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Ind_RicRemTitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Ind_RicRemTitColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Ind_RicRemTitColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltroGestFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltroGestFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltroGestFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltroGestFinColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_IntCanoniMat_Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IntCanoniMat_TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IntCanoniMat_TotColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntCanoniMat_TotColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_IntCanoniImm_Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IntCanoniImm_TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IntCanoniImm_TotColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntCanoniImm_TotColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltriIntOneriFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriIntOneriFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriIntOneriFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriIntOneriFinColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Filler13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Filler13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler13Column) = value
                End If
            End Set
        End Property

        
        Public Property X802_BeniLocFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_BeniLocFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_BeniLocFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_BeniLocFinColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltriBeniStrum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriBeniStrumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriBeniStrumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriBeniStrumColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_EsenteIva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsenteIvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_EsenteIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsenteIvaColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_VolAff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VolAffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VolAffColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VolAffColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_F32_StudiB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F32_StudiBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_F32_StudiBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F32_StudiBColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_AltreOp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreOpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreOpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreOpColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IvaColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_SplitPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SplitPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SplitPaymentColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SplitPaymentColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_IvaDiCuiAnniPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IvaDiCuiAnniPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IvaDiCuiAnniPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IvaDiCuiAnniPrecColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_IvaDiCuiAnnoCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IvaDiCuiAnnoCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IvaDiCuiAnnoCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IvaDiCuiAnnoCorrColumn) = value
                End If
            End Set
        End Property

        
        Public Property X802_IvaIntrattenimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IvaIntrattenimentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IvaIntrattenimentoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IvaIntrattenimentoColumn) = value
                End If
            End Set
        End Property

        
    End Class

    
End Class
