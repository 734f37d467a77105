Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X808IQEntiRow
        Inherits Global.System.Data.DataRow
        
        Private dtX808IQEnti As X808IQEntiDataTable
        
        Public Property X808_IncrImmLavintIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IncrImmLavintIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_IncrImmLavintIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IncrImmLavintIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_CostMatPrimeIndIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CostMatPrimeIndIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_CostMatPrimeIndIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CostMatPrimeIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_CosBeniTerziIndIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CosBeniTerziIndIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_CosBeniTerziIndIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CosBeniTerziIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AmmImmImmIndIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AmmImmImmIndIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AmmImmImmIndIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AmmImmImmIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AmmImmMatIndIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AmmImmMatIndIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AmmImmMatIndIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AmmImmMatIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_VarMatPriIndIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_VarMatPriIndIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_VarMatPriIndIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_VarMatPriIndIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_OneriDivGestIRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_OneriDivGestIRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_OneriDivGestIRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_OneriDivGestIRAPColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AltriceProvCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AltriceProvContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AltriceProvContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AltriceProvContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AlRicContAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AlRicContAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AlRicContAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AlRicContAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AlRicContDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AlRicContDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AlRicContDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AlRicContDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_CosServCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CosServContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_CosServContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CosServContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_CosServAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CosServAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_CosServAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CosServAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_CosServDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CosServDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_CosServDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CosServDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Costiart11c1lB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Costiart11c1lBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Costiart11c1lBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Costiart11c1lBColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_QuotaIntLeas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_QuotaIntLeasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_QuotaIntLeasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_QuotaIntLeasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_SvalPerdCrediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_SvalPerdCreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_SvalPerdCreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_SvalPerdCreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_ICI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_ICIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_ICIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_ICIColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AmmIndMarAvv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AmmIndMarAvvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AmmIndMarAvvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AmmIndMarAvvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp1AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp1AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp1AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp1AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp4AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp4AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp4AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp4AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp5AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp5AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp5AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp5AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp6AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp6AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp6AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp6AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp11AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp11AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp11AltVarAumColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp11AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_AltVarAumDivSucc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AltVarAumDivSuccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_AltVarAumDivSuccColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AltVarAumDivSuccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_UtilFndRiscOnDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_UtilFndRiscOnDedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_UtilFndRiscOnDedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_UtilFndRiscOnDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Filler01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp2AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp2AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp2AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp2AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp3AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp3AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp3AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp3AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp4AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp4AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp4AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp4AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp5AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp5AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp5AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp5AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp6AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp6AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp6AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp6AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp7AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp7AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp7AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp7AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp8AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp8AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX808IQEnti.X808_Imp8AltVarDimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp8AltVarDimColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
