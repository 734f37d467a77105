Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S41_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S41_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S41_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S41_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S41_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S41_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S41_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S41_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S42_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S42_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S42_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S42_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S42_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S42_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S42_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S42_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43A_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43A_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43A_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43A_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43A_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43A_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43A_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43A_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43B_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43B_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43B_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43B_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43B_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43B_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43B_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43B_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43C_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43C_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43C_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43C_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43C_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43C_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43C_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43C_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43D_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43D_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43D_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43D_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43D_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43D_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43D_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43D_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43E_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43E_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43E_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43E_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43E_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43E_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43E_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43E_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43F_c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43F_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43F_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43F_c1Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_S43F_c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S43F_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S43F_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S43F_c2Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_CorrIVA As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CorrIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CorrIVAColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CorrIVAColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_SpeImmobili As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeImmobiliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeImmobiliColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeImmobiliColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_RicAltro As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RicAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicAltroColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_Rim92_92b_93_94 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Rim92_92b_93_94Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Rim92_92b_93_94Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Rim92_92b_93_94Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_AltriInt As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriIntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriIntColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriIntColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_TotOnPas As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TotOnPasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TotOnPasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TotOnPasColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_TotRicComp As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TotRicCompColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TotRicCompColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TotRicCompColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_TotRicNoTas As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_TotRicNoTasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_TotRicNoTasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_TotRicNoTasColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_ImpCorrDiffAntInd As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ImpCorrDiffAntIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ImpCorrDiffAntIndColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ImpCorrDiffAntIndColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_EccRivDiffAnt As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_EccRivDiffAntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_EccRivDiffAntColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_EccRivDiffAntColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_ImpDiffEsPrec As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_ImpDiffEsPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ImpDiffEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ImpDiffEsPrecColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_AltreImpInd As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreImpIndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreImpIndColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreImpIndColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_OneriAltro As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_OneriAltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_OneriAltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_OneriAltroColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_OneriInded As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_OneriIndedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_OneriIndedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_OneriIndedColumn) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_SpeseArt164 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeseArt164Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeseArt164Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeseArt164Column) = value
                End If
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named column values.
        '''</summary>
        Public Property X802_MinusvNeg As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_MinusvNegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_MinusvNegColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_MinusvNegColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
