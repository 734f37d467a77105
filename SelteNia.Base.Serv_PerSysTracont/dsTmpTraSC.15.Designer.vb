Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class X804IQ2SocRow
        Inherits Global.System.Data.DataRow
        
        Private dtX804IQ2Soc As X804IQ2SocDataTable
        
        Public Property X804_CostiPrecBis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_CostiPrecBisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_CostiPrecBisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_CostiPrecBisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_CostiLavAssPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_CostiLavAssPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_CostiLavAssPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_CostiLavAssPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_RipAnnoPrec2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_OneriFinPrecBis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_OneriFinPrecBisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_OneriFinPrecBisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_OneriFinPrecBisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_OneriFinPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_OneriFinPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_OneriFinPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_OneriFinPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_IS1c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IS1c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_IS1c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IS1c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_IS11c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IS11c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_IS11c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IS11c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_RipIS11c2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_RipIS11c2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX804IQ2Soc.X804_RipIS11c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_RipIS11c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_IS11c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IS11c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_IS11c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IS11c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_IS17DaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IS17DaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_IS17DaContabColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IS17DaContabColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_IS18DaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IS18DaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_IS18DaContabColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IS18DaContabColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_ValProdEsclPat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_ValProdEsclPatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_ValProdEsclPatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_ValProdEsclPatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PlusvEsclPat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_PlusvEsclPatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_PlusvEsclPatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_PlusvEsclPatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PatentAgevPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_PatentAgevPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_PatentAgevPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_PatentAgevPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_AltVarAumAdStudi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_AltVarAumAdStudiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_AltVarAumAdStudiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_AltVarAumAdStudiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp12AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp12AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp12AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp12AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp13AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp13AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp13AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp13AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp14AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp14AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp14AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp14AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_ValProdEsclDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_ValProdEsclDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_ValProdEsclDocColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_ValProdEsclDocColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_PlusvEsclDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_PlusvEsclDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_PlusvEsclDocColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_PlusvEsclDocColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp15AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp15AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp15AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp15AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp16AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp16AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp16AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp16AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Filler03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Filler03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Filler03Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Filler03Column) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp17AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp17AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp17AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp17AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp14AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp14AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp14AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp14AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Imp19AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp19AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Imp19AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp19AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X804_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Filler04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CDec(0)) Then
                    Me(Me.dtX804IQ2Soc.X804_Filler04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Filler04Column) = value
                End If
            End Set
        End Property
    End Class
    
End Class
