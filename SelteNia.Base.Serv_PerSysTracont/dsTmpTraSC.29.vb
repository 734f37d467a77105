' Gives the nested row type X806RGEntiRow, in a class derived from DataSetBase, typed properties
' over the columns of dtX806RGEnti. Each getter reads the cell through the DataRow indexer and
' converts it with CType. The InvalidCastException raised for a DBNull cell is turned into that
' type's neutral value: 0, False or an empty string. Each setter does the reverse, writing DBNull
' for the neutral value and the value itself otherwise, so callers never handle DBNull and an
' empty cell reads as zero, False or "". The string setters also keep only the first three
' characters, and the properties share no state but the row's own cells, so they can be called in
' any order.
Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X806RGEntiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' CType is the point where an empty cell is detected. No IsNull check is made first, so
        ''' for a DBNull cell the exception path is the normal route, and the getter answers 0. A
        ''' stored zero and a missing amount therefore look the same to callers.
        ''' </summary>
        Public Property X806_ReddPart_TOT() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the row indexer
                ' still reaches the caller, such as the one DataRow raises when a deleted row is
                ' read.
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ReddPart_TOTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Zero is kept as DBNull rather than 0. Setting 0D clears the cell and 1250.50 is
                ' stored as given, so reading back gives 0 and 1250.50.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_ReddPart_TOTColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ReddPart_TOTColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write contract as X806_ReddPart_TOT on its own column.
        ''' Negative amounts get no special case, so -300 is stored and read back as -300.
        ''' </summary>
        Public Property X806_PerdPart_TOT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PerdPart_TOTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00 also counts as zero here. It clears the
                ' cell rather than storing 0.00.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_PerdPart_TOTColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PerdPart_TOTColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No range check is made in either direction. Any Decimal other than zero, however large
        ''' or small, is written unchanged.
        ''' </summary>
        Public Property X806_ProvEse_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_ProvEse_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' If the column were set not to allow nulls, writing DBNull here would make the
                ' DataRow indexer throw rather than store a zero.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_ProvEse_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_ProvEse_c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean column read the same way as the amounts, where a DBNull cell fails the CType
        ''' conversion and reads as False.
        ''' </summary>
        Public Property X806_InsusRimanenze() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_InsusRimanenzeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' False is never written, only DBNull. After any write through this setter the
                ' cell holds True or DBNull, and both read back as the matching Boolean.
                If (value = False) Then
                    Me(Me.dtX806RGEnti.X806_InsusRimanenzeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_InsusRimanenzeColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of these amounts is bridator own column. Setting one to zero clears only that column and
        ''' leaves the others as they were.
        ''' </summary>
        Public Property X806_RimFinaliArt92() As Decimal
            Get
                Try 
                    ' When the conversion succeeds the stored Decimal comes back unchanged; when
                    ' the cell is empty the catch below supplies 0.
                    Return CType(Me(Me.dtX806RGEnti.X806_RimFinaliArt92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Setting 75.5 and then 0 moves the cell from 75.5 to DBNull. The getter returns
                ' 75.5 and then 0.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt92Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt92Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Code that must tell an unset cell from a zero amount cannot do so through this property,
        ''' because both read as 0. It would have to test the cell for DBNull directly.
        ''' </summary>
        Public Property X806_RimFinaliArt93() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RimFinaliArt93Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Assigning the value this property already returns leaves the cell's content as
                ' it was. Setting 0 on an empty cell writes DBNull over DBNull.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt93Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt93Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handled like the other amounts, with zero becoming DBNull and any other value stored
        ''' unchanged.
        ''' </summary>
        Public Property X806_RimFinaliArt94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RimFinaliArt94Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The setter applies no rounding of its own, so 12.345 is passed to the row with
                ' all three decimals.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt94Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RimFinaliArt94Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only its own column. Other columns in the row are never derived from it
        ''' or updated with it.
        ''' </summary>
        Public Property X806_RimFinAggi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RimFinAggiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RimFinAggiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RimFinAggiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The same zero-as-DBNull mapping applies here as to the named amounts, with no special
        ''' handling for this column.
        ''' </summary>
        Public Property X806_Filler11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_Filler11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler11Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X806_RitPrec, X806_RitProv, X806_RitAtt and X806_RitBonifici each map to their own
        ''' column with the same contract. Summing them needs no null checks, since empty cells
        ''' arrive as 0.
        ''' </summary>
        Public Property X806_RitPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RitPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RitPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RitPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting 100 here and 0 on X806_RitPrec leaves this cell at 100 and that one at DBNull. A
        ''' sum of the two reads 100.
        ''' </summary>
        Public Property X806_RitProv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RitProvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RitProvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RitProvColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A non-zero value is written as the boxed Decimal; any conversion to the column's own
        ''' type is left to the DataRow.
        ''' </summary>
        Public Property X806_RitAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RitAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RitAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RitAttColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like every getter in this class, this reads the current version of the row, which is the
        ''' DataRow indexer's default.
        ''' </summary>
        Public Property X806_RitBonifici() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RitBonificiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RitBonificiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RitBonificiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CType of DBNull to String throws InvalidCastException in Visual Basic, so an empty cell
        ''' reads as the empty string rather than Nothing.
        ''' </summary>
        Public Property X806_S14_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S14_c1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, comparing Nothing with "" with = gives True. Both Nothing and
                ' the empty string therefore clear the cell.
                If (value = "") Then
                    Me(Me.dtX806RGEnti.X806_S14_c1NumColumn) = Global.System.Convert.DBNull
                Else
                    ' Only the first three characters are kept, so "12345" is stored as "123".
                    ' Left returns shorter strings whole, so "7" stays "7". The getter does not
                    ' cut what it reads.
                    Me(Me.dtX806RGEnti.X806_S14_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This amount is set independently of X806_S14_c1Num. Clearing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property X806_S14_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S14_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S14_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S14_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same three-character cut as X806_S14_c1Num. A whitespace-only string such as "
        ''' " is not equal to "", so it is stored rather than cleared.
        ''' </summary>
        Public Property X806_S14_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S14_c3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX806RGEnti.X806_S14_c3NumColumn) = Global.System.Convert.DBNull
                Else
                    ' Text past the third character is dropped silently with no exception, so
                    ' "AB12" becomes "AB1".
                    Me(Me.dtX806RGEnti.X806_S14_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Amount column using the same zero-to-DBNull rule as X806_S14_c2Imp, on its own column.
        ''' </summary>
        Public Property X806_S14_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S14_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S14_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S14_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same string contract as the S14 columns: "" or Nothing clears the cell, and anything
        ''' else keeps its first three characters.
        ''' </summary>
        Public Property X806_S15_c1Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S15_c1NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX806RGEnti.X806_S15_c1NumColumn) = Global.System.Convert.DBNull
                Else
                    ' "0042" is stored as "004". Callers that need the whole text must shorten it
                    ' themselves before assigning.
                    Me(Me.dtX806RGEnti.X806_S15_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Set independently of X806_S15_c1Num. Nothing here checks that a number is present when
        ''' an amount is.
        ''' </summary>
        Public Property X806_S15_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S15_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S15_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S15_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An empty cell reads as "". Trimming is not done, so leading spaces count toward the
        ''' three characters kept.
        ''' </summary>
        Public Property X806_S15_c3Num() As String
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S15_c3NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX806RGEnti.X806_S15_c3NumColumn) = Global.System.Convert.DBNull
                Else
                    ' " 12" keeps its leading space and is stored as " 12", while "1234" becomes
                    ' "123".
                    Me(Me.dtX806RGEnti.X806_S15_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Amount beside the S15 strings, with zero stored as DBNull and read back as 0.
        ''' </summary>
        Public Property X806_S15_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S15_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S15_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S15_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The amount columns from here to the end all share the same getter and setter shape as
        ''' the first one, each on its own column.
        ''' </summary>
        Public Property X806_RicProv_S24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RicProv_S24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RicProv_S24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RicProv_S24Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property never writes to the row. Only the setter changes the cell.
        ''' </summary>
        Public Property X806_RicProvAttIst_S25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RicProvAttIst_S25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RicProvAttIst_S25Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RicProvAttIst_S25Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A negative value is a non-zero value here, so -15 is stored and read back as -15 rather
        ''' than cleared.
        ''' </summary>
        Public Property X806_SpeseCompNeg_S26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpeseCompNeg_S26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpeseCompNeg_S26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpeseCompNeg_S26Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting 0.000 clears the cell just as 0 does, because Decimal equality ignores trailing
        ''' zeros.
        ''' </summary>
        Public Property X806_RisAnteTrasf_S44() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RisAnteTrasf_S44Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RisAnteTrasf_S44Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RisAnteTrasf_S44Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns 0 both for an empty cell and when the conversion to Decimal fails for
        ''' any other reason.
        ''' </summary>
        Public Property X806_RisDivCopPerd_S45() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RisDivCopPerd_S45Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RisDivCopPerd_S45Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RisDivCopPerd_S45Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A round trip of 0 gives 0, but the cell holds DBNull, not zero, which matters to code
        ''' that reads the column directly.
        ''' </summary>
        Public Property X806_RisSenzaOrigine_S46() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RisSenzaOrigine_S46Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_RisSenzaOrigine_S46Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RisSenzaOrigine_S46Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X806_SpNewCostEsPrec and X806_SpNewCostEsCorr are separate columns. Setting one does not
        ''' move or copy its value into the other.
        ''' </summary>
        Public Property X806_SpNewCostEsPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpNewCostEsPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpNewCostEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpNewCostEsPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Writing 0 here clears only this column and leaves X806_SpNewCostEsPrec untouched.
        ''' </summary>
        Public Property X806_SpNewCostEsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_SpNewCostEsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_SpNewCostEsCorrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_SpNewCostEsCorrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has no string companion of its own in this class; it is read and written with the plain
        ''' amount contract.
        ''' </summary>
        Public Property X806_S142_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S142_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S142_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S142_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X806_S143_c2Imp, X806_S143_c4Imp and X806_S143_c5Imp are three independent cells; each
        ''' can be DBNull on its own.
        ''' </summary>
        Public Property X806_S143_c2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S143_c2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S143_c2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S143_c2ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting 99.99 stores 99.99. Setting it back to 0 returns the cell to DBNull.
        ''' </summary>
        Public Property X806_S143_c4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S143_c4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S143_c4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S143_c4ImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last amount property of the row. Its getter swallows only the cast failure, like the
        ''' others.
        ''' </summary>
        Public Property X806_S143_c5Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_S143_c5ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' As in every setter here, the write goes through the DataRow indexer. The table's
                ' column-changing events fire, and an unchanged row is marked Modified.
                If (value = 0) Then
                    Me(Me.dtX806RGEnti.X806_S143_c5ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_S143_c5ImpColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
