Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_F35_StudiC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F35_StudiCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_F35_StudiCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F35_StudiCColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltraIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltraIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltraIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltraIvaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler01() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler01Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler01Column) = Left(value, 7)
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal79() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal79Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal79Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal79Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal80() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal80Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal80Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal80Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F118_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F118_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_F118_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F118_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F121_NoTrasAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F121_NoTrasAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_F121_NoTrasAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F121_NoTrasAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F121_TrasAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F121_TrasAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_F121_TrasAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F121_TrasAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriIntPassivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriIntPassiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriIntPassiviColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriIntPassiviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RicVendPrest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicVendPrestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RicVendPrestColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicVendPrestColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriRicProv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriRicProvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriRicProvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriRicProvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvPart() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvPartColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvPartColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvPartColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriProvFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriProvFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriProvFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriProvFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DiffValCostProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DiffValCostProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_DiffValCostProdColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DiffValCostProdColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AmmImmobImm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmImmobImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmImmobImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmImmobImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AmmImmobMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmImmobMatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmImmobMatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmImmobMatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CanoniLeasing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CanoniLeasingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CanoniLeasingColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CanoniLeasingColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DivSocEstCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DivSocEstContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_DivSocEstContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DivSocEstContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_TrasfAz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TrasfAzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TrasfAzColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TrasfAzColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CreIscrImpCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CreIscrImpContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CreIscrImpContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CreIscrImpContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CreIscrImpColl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CreIscrImpCollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CreIscrImpCollColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CreIscrImpCollColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CreIscrImpControl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CreIscrImpControlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CreIscrImpControlColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CreIscrImpControlColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CreIscrImpSott() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CreIscrImpSottColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CreIscrImpSottColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CreIscrImpSottColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CreIscrAltri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CreIscrAltriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CreIscrAltriColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CreIscrAltriColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_TitIscrImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TitIscrImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TitIscrImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TitIscrImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_TitIscrAttCirc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TitIscrAttCircColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TitIscrAttCircColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TitIscrAttCircColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvDivImpCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvDivImpContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvDivImpContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvDivImpContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvDivImpColl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvDivImpCollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvDivImpCollColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvDivImpCollColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvDivImpControl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvDivImpControlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvDivImpControlColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvDivImpControlColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvDivImpSott() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvDivImpSottColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvDivImpSottColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvDivImpSottColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ProvDivImpAltri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ProvDivImpAltriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ProvDivImpAltriColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProvDivImpAltriColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IntPassFinCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassFinContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IntPassFinContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassFinContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IntPassFinColl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_IntPassFinCollColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_IntPassFinCollColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IntPassFinCollColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
