Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTmpTraSC
    Inherits DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' All Decimal properties below share one rule: zero is stored as a database null and a
        ''' null reads back as zero. After a write, a column that was never set and one set to zero
        ''' cannot be told apart. Any nonzero value, negative ones included, is stored unchanged.
        ''' </summary>
        Public Property X802_F100ImpD() As Decimal
            Get
                ' CType raises InvalidCastException both for DBNull and for a value that cannot
                ' become a Decimal, so both read as 0. Only that exception is caught, so other
                ' errors from the row or column lookup still reach the caller.
                Try 
                    ' The row is indexed with the column object taken from the table field, not
                    ' with a column name, so no name lookup happens on each read. CType from
                    ' Object goes through the VB runtime conversion. A stored number of another
                    ' type, or a numeric string such as "12.5", becomes a Decimal instead of
                    ' failing. Only values it cannot convert, DBNull among them, reach the catch
                    ' below.
                    Return CType(Me(Me.dtX802RFSoc.X802_F100ImpDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Reading does not write anything back: the column stays DBNull, and code that
                    ' reads it directly rather than through this property sees DBNull, not 0.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0D, 0.00D and -0.0D all count as zero here
                ' and are stored as null.
                If (value = CType(0,Decimal)) Then
                    ' Convert.DBNull is the same object as DBNull.Value. It is written through the
                    ' row indexer like any other value, so the column's own null rule still
                    ' applies. Where that column does not allow nulls, ADO.NET raises
                    ' NoNullAllowedException here, and the caller sees it.
                    Me(Me.dtX802RFSoc.X802_F100ImpDColumn) = Global.System.Convert.DBNull
                Else
                    ' The setter catches nothing, so any error raised by the row indexer, such as
                    ' on a read-only column, goes straight to the caller.
                    Me(Me.dtX802RFSoc.X802_F100ImpDColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The F102 codes A to D each sit beside the amount of the same letter. Every code keeps at
        ''' most four characters.
        ''' </summary>
        Public Property X802_F102CodA() As String
            Get
                ' The VB runtime conversion to String turns a stored non-string value, such as a
                ' number, into its text form. DBNull cannot become a String, so a null column
                ' raises the InvalidCastException caught below.
                Try 
                    ' A null column reads as an empty string rather than Nothing, so callers can
                    ' compare the result with "" without a separate null check.
                    Return CType(Me(Me.dtX802RFSoc.X802_F102CodAColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The setter turns "" back into null. Reading a null code as "" and writing
                    ' that result straight back therefore leaves the column null, and a
                    ' read-then-write round trip does not change the stored state.
                    Return ""
                End Try
            End Get
            Set
                ' The VB = operator treats Nothing as equal to "", so assigning either one clears
                ' the column to null. A string of spaces is not empty and is stored as given.
                If (value = "") Then
                    ' The four-character cap is applied only here, on write. A longer code already
                    ' in the row, for example "ABCDE" loaded from the database, is returned in
                    ' full by the getter until it is written again through this property.
                    Me(Me.dtX802RFSoc.X802_F102CodAColumn) = Global.System.Convert.DBNull
                Else
                    ' Left keeps only the first four characters: "ABCDE" is stored as "ABCD",
                    ' while "AB" is stored unchanged. The cut is silent, so two codes that differ
                    ' only after the fourth character end up equal.
                    Me(Me.dtX802RFSoc.X802_F102CodAColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts read from a null column come back as 0, and writing 0 stores null again. Copying
        ''' amounts from one row to another through these properties therefore keeps nulls as nulls.
        ''' </summary>
        Public Property X802_F102ImpA() As Decimal
            Get
                ' On a row that has been deleted and not yet accepted, the indexer raises
                ' DeletedRowInaccessibleException. That is not an InvalidCastException, so it
                ' escapes this getter instead of reading as 0.
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102ImpAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The zero returned here has scale 0, so formatting it gives "0", while a
                    ' stored amount such as 12.50 in a Decimal column keeps its two decimals when
                    ' formatted.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Setting an amount to zero clears only this column. The paired code keeps
                ' whatever it held, and the same holds the other way round.
                If (value = CType(0,Decimal)) Then
                    ' Writing zero to a column that already holds null still goes through the row
                    ' indexer, so any ColumnChanging and ColumnChanged handlers on the table run
                    ' for that write too.
                    Me(Me.dtX802RFSoc.X802_F102ImpAColumn) = Global.System.Convert.DBNull
                Else
                    ' The boxed Decimal is handed to ADO.NET, which converts it to the column's
                    ' data type. If that type cannot hold the value, the conversion error comes
                    ' from ADO.NET and reaches the caller unchanged.
                    Me(Me.dtX802RFSoc.X802_F102ImpAColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F102CodB() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102CodBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' A code of "0" or "-" is text, not empty, and is stored as given. Only an empty
                ' string or Nothing takes the null branch.
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F102CodBColumn) = Global.System.Convert.DBNull
                Else
                    ' Left counts every character, spaces included: " AB12" is stored as " AB1",
                    ' and a code of four spaces is kept as four spaces rather than cleared.
                    Me(Me.dtX802RFSoc.X802_F102CodBColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X802_F102ImpB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102ImpBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The test compares by value, so an amount computed as 1.10D - 1.1D, which is
                ' 0.00, lands here and is stored as null even though both inputs were nonzero.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F102ImpBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F102ImpBColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F102CodC() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102CodCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F102CodCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F102CodCColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X802_F102ImpC() As Decimal
            Get
                Try 
                    ' Trace: a column holding 250.75 reads as 250.75. After the property is set to
                    ' 0, the column holds DBNull, this line raises the exception, and the getter
                    ' returns 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_F102ImpCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F102ImpCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F102ImpCColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F102CodD() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102CodDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F102CodDColumn) = Global.System.Convert.DBNull
                Else
                    ' Left never pads, so a one-character code stays one character. Codes of
                    ' different lengths are not brought to a common width before they are stored.
                    Me(Me.dtX802RFSoc.X802_F102CodDColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X802_F102ImpD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F102ImpDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F102ImpDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F102ImpDColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The F103 codes are cut to two characters, not four like the F102 codes: "123" is stored
        ''' as "12", and "1" stays "1". Empty or Nothing still clears the column.
        ''' </summary>
        Public Property X802_F103CodA() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103CodAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F103CodAColumn) = Global.System.Convert.DBNull
                Else
                    ' A code copied from an F102 property into an F103 one loses everything past
                    ' its second character: "AB12" becomes "AB", and copying it back does not
                    ' restore the lost part.
                    Me(Me.dtX802RFSoc.X802_F103CodAColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The F103 amounts follow the same zero-to-null rule as the F102 amounts. No setter here
        ''' reads or changes the F102 amount of the same letter, so the two groups can hold
        ''' unrelated values.
        ''' </summary>
        Public Property X802_F103ImpA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103ImpAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F103ImpAColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103ImpAColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F103CodB() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103CodBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F103CodBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103CodBColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_F103ImpB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103ImpBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F103ImpBColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103ImpBColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F103CodC() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103CodCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F103CodCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103CodCColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_F103ImpC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103ImpCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F103ImpCColumn) = Global.System.Convert.DBNull
                Else
                    ' Very small amounts are not zero: 0.0001 is stored as 0.0001, and only a
                    ' value that compares equal to zero, at any scale, is turned into null.
                    Me(Me.dtX802RFSoc.X802_F103ImpCColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F103CodD() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103CodDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802RFSoc.X802_F103CodDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103CodDColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_F103ImpD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F103ImpDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F103ImpDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F103ImpDColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Filler fields are Decimal and follow the same zero-to-null rule as the amounts, so
        ''' writing 0 to one leaves it null.
        ''' </summary>
        Public Property X802_Filler02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_Filler02Column) = Global.System.Convert.DBNull
                Else
                    ' Any write through these setters, including one that stores DBNull, counts as
                    ' a change to the row, so a row in the Unchanged state moves to Modified.
                    Me(Me.dtX802RFSoc.X802_Filler02Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_Filler03Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler03Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_Filler04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler04Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' None of the setters from here on reads or changes another column. The remaining Decimal
        ''' fields can be set in any order, and setting one never clears another.
        ''' </summary>
        Public Property X802_F119_c5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F119_c5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F119_c5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F119_c5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_Filler16Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler16Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NoTras and Tras are two separate columns. Setting one does not clear or adjust the
        ''' other, so a row can hold both, either or neither as nonzero.
        ''' </summary>
        Public Property X802_F121_NoTras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F121_NoTrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F121_NoTrasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F121_NoTrasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F121_Tras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_F121_TrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_F121_TrasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F121_TrasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RicProv_S24() As Decimal
            Get
                Try 
                    ' Because a null reads as 0, this getter cannot show whether a provision was
                    ' never entered or was entered as zero. Code that must know the difference has
                    ' to look at the column itself.
                    Return CType(Me(Me.dtX802RFSoc.X802_RicProv_S24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_RicProv_S24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicProv_S24Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RicProvAttIst_S25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RicProvAttIst_S25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_RicProvAttIst_S25Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RicProvAttIst_S25Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_SpeseCompNeg_S26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeseCompNeg_S26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_SpeseCompNeg_S26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeseCompNeg_S26Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nulls already read as 0, so these columns can be summed without null checks. On a row
        ''' where only X802_S51_c2 holds 40, X802_S51_c1 plus X802_S51_c2 gives 0 + 40 = 40.
        ''' </summary>
        Public Property X802_S51_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S51_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_S51_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S51_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S53_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S53_c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_S53_c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S53_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S51_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S51_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_S51_c2Column) = Global.System.Convert.DBNull
                Else
                    ' Like the c1 columns, the c2 columns each hold their own value. No total
                    ' across the S51 to S53 fields is kept in the row; any sum has to be computed
                    ' by the caller.
                    Me(Me.dtX802RFSoc.X802_S51_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S52_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S52_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_S52_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S52_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S53_c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S53_c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802RFSoc.X802_S53_c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S53_c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only Boolean field. False is stored as null and null reads back as False, so
        ''' through this property the column only ever holds True or null.
        ''' </summary>
        Public Property X802_RipS64() As Boolean
            Get
                ' The VB runtime conversion turns a stored nonzero number into True and zero into
                ' False, and it parses the strings "True" and "False". DBNull cannot convert, so
                ' it raises the caught exception.
                Try 
                    ' A null, or a stored value that cannot be converted to Boolean, reads as
                    ' False.
                    Return CType(Me(Me.dtX802RFSoc.X802_RipS64Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' Since False becomes null, a row where this flag was never set and one where it
                ' was set to False are stored alike. A table filter on the column equal to False
                ' matches neither row, while a filter for null matches both.
                If (value = false) Then
                    Me(Me.dtX802RFSoc.X802_RipS64Column) = Global.System.Convert.DBNull
                Else
                    ' Only True reaches this branch, so the value written here is always True.
                    Me(Me.dtX802RFSoc.X802_RipS64Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other amount, a zero written here is stored as null and read back as 0.
        ''' </summary>
        Public Property X802_CR_AmmCompC1() As Decimal
            Get
                Try 
                    ' A 0 written into this column by code that bypasses the setter also reads
                    ' back as 0, so through this getter a stored zero and a null cannot be told
                    ' apart.
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_AmmCompC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    ' As with the other fields, the column is cleared to DBNull rather than
                    ' removed, so it stays part of the row and its table and can be written again
                    ' later.
                    Me(Me.dtX802RFSoc.X802_CR_AmmCompC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CR_AmmCompC1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
