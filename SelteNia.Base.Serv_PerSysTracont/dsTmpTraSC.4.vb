' Exposes typed properties over one row of the X801Anagra table, and each property reads or writes
' a single column through the matching column object reached via dtX801Anagra. Each getter casts
' the stored cell to its declared type. A DBNull cell makes that cast throw InvalidCastException,
' and the getter turns it into the type's empty value: 0, False, an empty string or New Date(0).
' Each setter maps the same empty value back to DBNull and stores anything else, after cutting
' strings to a fixed width with Left. Empty and null are therefore one state in both directions,
' and no property depends on another or on the order of calls.
Option Strict Off
Option Explicit On


Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Worked round trip: setting 0 stores DBNull, and reading it back fails the cast and
        ''' returns 0. Setting 12.5 stores 12.5 and reads back 12.5. A caller cannot tell a real
        ''' zero from a missing value.
        ''' </summary>
        Public Property X801_CanoneRAI() As Decimal
            Get
                ' Only InvalidCastException is caught, so any other exception raised while reading
                ' the cell reaches the caller unchanged.
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CanoneRAIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00D also counts as zero here and clears the
                ' column. Negative amounts are not zero and are stored as given.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_CanoneRAIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CanoneRAIColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as X801_CanoneRAI: zero and DBNull are interchangeable, and any non-zero
        ''' Decimal is stored untouched.
        ''' </summary>
        Public Property X801_Onlus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_OnlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_OnlusColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_OnlusColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as a Decimal, so leading zeros in a code cannot be kept, and a code of
        ''' 0 reads the same as no code at all.
        ''' </summary>
        Public Property X801_CodSetAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodSetAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_CodSetAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodSetAttColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property can never leave False in the column. False becomes DBNull, True is stored,
        ''' and both DBNull and False read back as False.
        ''' </summary>
        Public Property X801_EnteAss() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_EnteAssColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Clearing to DBNull rather than writing False keeps the empty state identical to
                ' a never-set cell, so code that tests the column for DBNull sees both the same
                ' way.
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_EnteAssColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_EnteAssColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' New Date(0) is the date with zero ticks, midnight on 1 January of year 1. It stands for
        ''' "no date" on both read and write.
        ''' </summary>
        Public Property X801_DatAppBil() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatAppBilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' The test is exact equality with tick zero. A date on that same day but with a
                ' non-zero time is not equal, so it is stored as an ordinary date.
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatAppBilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatAppBilColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same date rule as X801_DatAppBil. This setter does not compare the value
        ''' with any other date on the row.
        ''' </summary>
        Public Property X801_DatTermine() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatTermineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatTermineColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatTermineColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag following the X801_EnteAss rule: True is stored and False clears the column
        ''' to DBNull.
        ''' </summary>
        Public Property X801_GrandiContr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_GrandiContrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_GrandiContrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_GrandiContrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Strings are cut to 16 characters before storing. A 20-character input keeps its first
        ''' 16, and a 10-character input is stored whole.
        ''' </summary>
        Public Property X801_CodFisR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, a Nothing string compares equal to "", so assigning Nothing
                ' also clears the column, and Left is never reached with Nothing.
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisRColumn) = Global.System.Convert.DBNull
                Else
                    ' The cut applies only on write. The getter returns whatever the cell holds,
                    ' so a longer value put there by other means comes back untrimmed.
                    Me(Me.dtX801Anagra.X801_CodFisRColumn) = Left(value,16)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A string of spaces is not equal to "", so a blank-looking surname is stored as spaces
        ''' rather than cleared.
        ''' </summary>
        Public Property X801_CognomeR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeRColumn) = Global.System.Convert.DBNull
                Else
                    ' The cut is to 38 characters, so a 45-character surname silently loses bridator
                    ' last 7.
                    Me(Me.dtX801Anagra.X801_CognomeRColumn) = Left(value,38)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 20: a 25-character name keeps characters 1 to 20, and the remaining 5 are dropped
        ''' without any error.
        ''' </summary>
        Public Property X801_NomeR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NomeRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeRColumn) = Left(value,20)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Left(value, 1) keeps just the first character, so "MX" is stored as "M". No check limits
        ''' which character is accepted.
        ''' </summary>
        Public Property X801_SessoR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SessoRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoRColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same date rule as the other date properties: tick zero clears the column, and any other
        ''' date is stored as given.
        ''' </summary>
        Public Property X801_DatNasR() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatNasRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasRColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 4: an input of "ABCDE" is stored as "ABCD". Empty or Nothing input clears the
        ''' column.
        ''' </summary>
        Public Property X801_CodComNasR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComNasRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasRColumn) = Left(value,4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 28 for this free-text value. Longer input loses everything after the 28th
        ''' character.
        ''' </summary>
        Public Property X801_ComNasR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasRColumn) = Left(value,28)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 2: "ABC" becomes "AB", and a single character is stored as is.
        ''' </summary>
        Public Property X801_ProNasR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasRColumn) = Left(value,2)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal rule as X801_CanoneRAI, so a stored code of 0 is indistinguishable from an
        ''' absent one.
        ''' </summary>
        Public Property X801_CodCarR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodCarRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_CodCarRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodCarRColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Date stored only when it differs from New Date(0). It is not checked against
        ''' X801_DatNasR or any other column.
        ''' </summary>
        Public Property X801_DatCarR() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatCarRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatCarRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatCarRColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag: True is stored, and False is turned into DBNull before it reaches the row.
        ''' </summary>
        Public Property X801_VarResR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarResRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_VarResRColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResRColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 4: any longer string is cut to its first 4 characters. An empty string clears the
        ''' column.
        ''' </summary>
        Public Property X801_Filler05() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler05Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler05Column) = Left(value,4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 10 here, unlike X801_Filler05. The two filler properties do not share a width.
        ''' </summary>
        Public Property X801_Filler06() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler06Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler06Column) = Left(value,10)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This value is a Decimal, unlike the 16-character string X801_CodFisR, so it loses
        ''' leading zeros and any non-digit characters cannot be held at all.
        ''' </summary>
        Public Property X801_CodFisSocDic_IRAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisSocDic_IRAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_CodFisSocDic_IRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisSocDic_IRAPColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same flag rule: reading returns False both for a cleared cell and for one never written.
        ''' </summary>
        Public Property X801_RipDatiIrap() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_RipDatiIrapColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_RipDatiIrapColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_RipDatiIrapColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Start date of a pair with X801_DatFinProc_IRAP. Each is set independently, and nothing
        ''' here checks that the start falls before the end.
        ''' </summary>
        Public Property X801_DatIniProc_IRAP() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatIniProc_IRAPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatIniProc_IRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatIniProc_IRAPColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' End date of the pair. New Date(0) clears it, so an empty end date reads back as tick
        ''' zero rather than DBNull.
        ''' </summary>
        Public Property X801_DatFinProc_IRAP() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatFinProc_IRAPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatFinProc_IRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatFinProc_IRAPColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag following the same rule. It is not tied in code to whether X801_DatFinProc_IRAP
        ''' holds a date.
        ''' </summary>
        Public Property X801_NoTerm_IRAP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NoTerm_IRAPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_NoTerm_IRAPColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NoTerm_IRAPColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' True is stored and False clears to DBNull. The getter maps DBNull back to False.
        ''' </summary>
        Public Property X801_VarStuPar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarStuParColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_VarStuParColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarStuParColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal type code: 0 clears the column, and every other value, including negatives and
        ''' fractions, is stored unchanged.
        ''' </summary>
        Public Property X801_TipoSocCons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSocConsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_TipoSocConsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSocConsColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal rule as X801_TipoSocCons. The two type columns are written independently.
        ''' </summary>
        Public Property X801_TipoSocTrasp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSocTraspColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_TipoSocTraspColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSocTraspColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal stored as given unless it equals zero, in which case the column is cleared.
        ''' </summary>
        Public Property X801_CompTrust() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CompTrustColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_CompTrustColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CompTrustColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag: only True is ever written to the column, and False clears it.
        ''' </summary>
        Public Property X801_VarResI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarResIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_VarResIColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResIColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 16, the same cut as X801_CodFisR: a 17-character input drops its last character.
        ''' </summary>
        Public Property X801_CodFisInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisIncColumn) = Left(value,16)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 38, the same as X801_CognomeR, and it is cut without any error or warning.
        ''' </summary>
        Public Property X801_CognomeInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeIncColumn) = Left(value,38)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width 20, the same as X801_NomeR: input beyond 20 characters is discarded on write, and
        ''' an empty input clears the column.
        ''' </summary>
        Public Property X801_NomeInc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NomeIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeIncColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeIncColumn) = Left(value,20)
                End If
            End Set
        End Property
        
    End Class
    
End Class
