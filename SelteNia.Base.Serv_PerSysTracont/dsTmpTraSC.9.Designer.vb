Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_Filler20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Filler20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler20Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal56() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal56Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal56Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal56Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal57() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal57Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal57Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal57Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal58() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal58Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal58Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal58Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal59() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal59Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal59Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal59Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarAumVal60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal60Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal60Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_UtiPar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtiParColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_UtiParColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtiParColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_UtiTraspUnico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtiTraspUnicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_UtiTraspUnicoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtiTraspUnicoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvImmNoStrum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvImmNoStrumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_ProvImmNoStrumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvImmNoStrumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Util95c6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Util95c6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_Util95c6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Util95c6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisSinistriAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisSinistriAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RisSinistriAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisSinistriAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisSinistriC3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisSinistriC3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RisSinistriC3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisSinistriC3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisSinistriPerPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisSinistriPerPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RisSinistriPerPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisSinistriPerPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RisTecniche_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RisTecniche_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RisTecniche_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RisTecniche_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltreSpeseDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpeseDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpeseDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpeseDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvNoCompUnico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvNoCompUnicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_ProvNoCompUnicoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvNoCompUnicoColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DiffCambiDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DiffCambiDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_DiffCambiDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DiffCambiDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PlusvPartEs_DivSucc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PlusvPartEs_DivSuccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_PlusvPartEs_DivSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PlusvPartEs_DivSuccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PlusvPartEs_BlackLis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PlusvPartEs_BlackLisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_PlusvPartEs_BlackLisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PlusvPartEs_BlackLisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DivIncassati() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DivIncassatiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_DivIncassatiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DivIncassatiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DivEsclusi_DivSucc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DivEsclusi_DivSuccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_DivEsclusi_DivSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DivEsclusi_DivSuccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DivInc_BlackList() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DivInc_BlackListColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_DivInc_BlackListColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DivInc_BlackListColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DivEscl_BlackList() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DivEscl_BlackListColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_DivEscl_BlackListColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DivEscl_BlackListColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ReddEsenteAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ReddEsenteAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_ReddEsenteAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ReddEsenteAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_BonusCapEsente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_BonusCapEsenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_BonusCapEsenteColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_BonusCapEsenteColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PatentBox_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PatentBox_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_PatentBox_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PatentBox_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsenteImpSocC3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsenteImpSocC3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsenteImpSocC3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsenteImpSocC3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsenteImpSocC4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsenteImpSocC4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsenteImpSocC4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsenteImpSocC4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_EsNaviPescaC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EsNaviPescaC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_EsNaviPescaC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EsNaviPescaC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RimanenzaSC_SP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RimanenzaSC_SPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RimanenzaSC_SPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RimanenzaSC_SPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CompNegSC_SP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CompNegSC_SPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_CompNegSC_SPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CompNegSC_SPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RimanOp_SP_ENC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RimanOp_SP_ENCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_RimanOp_SP_ENCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RimanOp_SP_ENCColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_C08C1093() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_C08C1093Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802RFSoc.X802_C08C1093Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_C08C1093Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
