Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X806RGEntiRow
        Inherits Global.System.Data.DataRow
        
        Public Property X806_AccOneriDiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AccOneriDivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_AccOneriDivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AccOneriDivColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_UtiPerdCambiDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_UtiPerdCambiDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_UtiPerdCambiDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_UtiPerdCambiDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_PerdCreditiDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PerdCreditiDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_PerdCreditiDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PerdCreditiDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_RivGiornaliCanc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RivGiornaliCancColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_RivGiornaliCancColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RivGiornaliCancColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_SpPromozionali() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpPromozionaliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_SpPromozionaliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpPromozionaliColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_CompNegTrasf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CompNegTrasfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_CompNegTrasfColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CompNegTrasfColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_MinConvProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_MinConvProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_MinConvProdColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_MinConvProdColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_ImposteTasse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ImposteTasseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_ImposteTasseColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ImposteTasseColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_OneriDivGest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_OneriDivGestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_OneriDivGestColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_OneriDivGestColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_AltriCompNeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltriCompNegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_AltriCompNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltriCompNegColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal02Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal04Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal06Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal12Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal20Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal22Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_ImuDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ImuDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_ImuDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ImuDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal26Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal27Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal27Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal28Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal28Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal29Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_Filler19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_Filler19Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler19Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_Filler20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_Filler20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler20Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal34Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal34Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal35() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal35Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal35Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal36() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal36Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal36Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal36Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal37() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal37Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal37Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal37Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal38() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal38Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal38Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal38Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal42() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal42Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal42Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal42Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_VarDimVal43() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarDimVal43Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_VarDimVal43Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarDimVal43Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_BonusCap() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_BonusCapColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_BonusCapColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_BonusCapColumn) = value
                End If
            End Set
        End Property
        
        Public Property X806_PatentBox_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PatentBox_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_PatentBox_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PatentBox_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_EsenteImpSocC3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_EsenteImpSocC3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_EsenteImpSocC3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsenteImpSocC3Column) = value
                End If
            End Set
        End Property
        
        Public Property X806_EsenteImpSocC4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_EsenteImpSocC4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX806RGEnti.X806_EsenteImpSocC4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsenteImpSocC4Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
