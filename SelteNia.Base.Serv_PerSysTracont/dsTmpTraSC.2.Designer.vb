Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow
        
        Private dtX801Anagra As X801AnagraDataTable
        
        Public Property X801_SessoInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SessoIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoIncColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X801_DatNasInc() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasIncColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX801Anagra.X801_DatNasIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasIncColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodComNasInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComNasIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasIncColumn) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_ComNasInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasIncColumn) = Left(value,28)
                End If
            End Set
        End Property
        
        Public Property X801_ProNasInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasIncColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X801_TipoSoggInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggIncColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodComResInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComResIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResIncColumn) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_ComResInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComResIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComResIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResIncColumn) = Left(value,28)
                End If
            End Set
        End Property
        
        Public Property X801_ProResInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProResIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProResIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResIncColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X801_CapResInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CapResIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapResIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapResIncColumn) = Left(value,5)
                End If
            End Set
        End Property
        
        Public Property X801_IndResInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IndResIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndResIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndResIncColumn) = Left(value,30)
                End If
            End Set
        End Property
        
        Public Property X801_Filler07() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler07Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler07Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler07Column) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_Filler08() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler08Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler08Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler08Column) = Left(value,10)
                End If
            End Set
        End Property
        
        Public Property X801_VarResI2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_VarResI2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResI2Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodFisInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisInc2Column) = Left(value,16)
                End If
            End Set
        End Property
        
        Public Property X801_CognomeInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeInc2Column) = Left(value,38)
                End If
            End Set
        End Property
        
        Public Property X801_NomeInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeInc2Column) = Left(value,20)
                End If
            End Set
        End Property
        
        Public Property X801_SessoInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoInc2Column) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X801_DatNasInc2() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX801Anagra.X801_DatNasInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasInc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodComNasInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasInc2Column) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_ComNasInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasInc2Column) = Left(value,28)
                End If
            End Set
        End Property
        
        Public Property X801_ProNasInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasInc2Column) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X801_TipoSoggInc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggInc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodComResInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComResInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResInc2Column) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_ComResInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComResInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResInc2Column) = Left(value,28)
                End If
            End Set
        End Property
        
        Public Property X801_ProResInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProResInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResInc2Column) = Left(value,2)
                End If
            End Set
        End Property
        
        Public Property X801_CapResInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapResInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapResInc2Column) = Left(value,5)
                End If
            End Set
        End Property
        
        Public Property X801_IndResInc2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndResInc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndResInc2Column) = Left(value,30)
                End If
            End Set
        End Property
        
        Public Property X801_Filler09() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler09Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler09Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler09Column) = Left(value,4)
                End If
            End Set
        End Property
        
        Public Property X801_Filler10() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler10Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler10Column) = Left(value,10)
                End If
            End Set
        End Property
        
        Public Property X801_VarResI3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_VarResI3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResI3Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodFisInc3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisInc3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisInc3Column) = Left(value,16)
                End If
            End Set
        End Property
        
    End Class
    
End Class
