' Gives typed read and write access to the cells of an X807REEnti data row in the dsTmpTraSC data
' set. There are four text properties followed by a long run of Decimal properties, and each one
' reads and writes one column through the row indexer, using column objects taken from
' dtX807REEnti. Every getter turns a cell it cannot cast, such as DBNull, into an empty string or
' 0. Every setter turns an empty string or 0 into DBNull, so callers see empty and null as one
' state. Text setters cut the value to a fixed width with Left, while Decimal setters store the
' value as given. No property reads or writes any column but its own, so the properties can be
' called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X807REEntiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Text column with the cast-or-empty read and the empty-to-DBNull write. Callers never get
        ''' Nothing back from this getter: a null cell, or any value CType cannot make into a
        ''' String, comes back as an empty string.
        ''' </summary>
        Public Property X807_ComAt() As String
            Get
                ' Only InvalidCastException is caught here. Any other exception from the row
                ' indexer passes to the caller unchanged, for example the one raised when the
                ' current version of a deleted row is read.
                Try
                    ' Converting DBNull to String throws InvalidCastException, and that exception
                    ' is the path by which a null cell turns into the empty string below.
                    Return CType(Me(Me.dtX807REEnti.X807_ComAtColumn), String)
                Catch e As InvalidCastException
                    ' Returning an empty string means a column cleared by the setter, and one that
                    ' was loaded as DBNull, both read the same as a column that was never set.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, Nothing = "" is True, so both Nothing and an empty string clear
                ' the column to DBNull instead of storing an empty string. Writing "" and reading
                ' it back still gives "", through the getter's catch.
                If value = "" Then
                    Me(Me.dtX807REEnti.X807_ComAtColumn) = System.Convert.DBNull
                Else
                    ' Left cuts silently. A 40-character value is stored as bridator first 28
                    ' characters, and a value of 28 or fewer is kept whole. A read after a long
                    ' write returns the cut text, not the text passed in.
                    Me(Me.dtX807REEnti.X807_ComAtColumn) = Left(value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as X807_ComAt, but with a stored width of 2 characters.
        ''' </summary>
        Public Property X807_ProAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_ProAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807REEnti.X807_ProAtColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most 2 characters, so "ABC" is stored as "AB" and "A" stays
                    ' "A". A single space is not equal to "", so it is stored as " " rather than
                    ' clearing the column.
                    Me(Me.dtX807REEnti.X807_ProAtColumn) = Left(value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as X807_ComAt, with a stored width of 30 characters.
        ''' </summary>
        Public Property X807_IndAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_IndAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807REEnti.X807_IndAtColumn) = System.Convert.DBNull
                Else
                    ' A 31-character value loses its last character. The cut is silent, so a later
                    ' read cannot tell a trimmed value from one that was exactly 30 characters
                    ' long.
                    Me(Me.dtX807REEnti.X807_IndAtColumn) = Left(value, 30)
                End If
            End Set
        End Property

        Public Property X807_CapAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_CapAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' The empty check runs before the cut. Left never makes a non-empty input empty,
                ' so only a value that is empty on entry clears the column.
                If value = "" Then
                    Me(Me.dtX807REEnti.X807_CapAtColumn) = System.Convert.DBNull
                Else
                    ' Cut to 5 characters, so a 7-character value keeps bridator first 5. Nothing here
                    ' checks what the characters are.
                    Me(Me.dtX807REEnti.X807_CapAtColumn) = Left(value, 5)
                End If
            End Set
        End Property

        ''' <summary>
        ''' First of the Decimal columns. Its getter returns 0 for DBNull and its setter stores 0 as
        ''' DBNull, so a reader cannot tell a cleared amount from one never written, and every later
        ''' Decimal property follows this pattern.
        ''' </summary>
        Public Property X807_E2() As Decimal
            Get
                Try
                    ' CType to Decimal on a DBNull cell throws InvalidCastException, which the
                    ' catch turns into 0. A cell that already holds a Decimal is returned as
                    ' stored.
                    Return CType(Me(Me.dtX807REEnti.X807_E2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so 0.00 also equals 0 and clears the column. A
                ' later read then returns plain 0, not 0.00.
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E2Column) = System.Convert.DBNull
                Else
                    ' The value is written unchanged, so a later read returns the same Decimal,
                    ' including bridator scale; 1.50 reads back as 1.50.
                    Me(Me.dtX807REEnti.X807_E2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each amount is stored on bridator own. No setter reads or updates another column, so any
        ''' total or relation between amounts is kept by the caller.
        ''' </summary>
        Public Property X807_E3() As Decimal
            Get
                ' Same as X807_E2: a failed cast returns 0 and is not passed on. A caller summing
                ' several of these reads therefore counts every null column as 0, so 10, a null
                ' column and 5 sum to 15.
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Negative values are not equal to 0 and are stored unchanged. Only a value equal
                ' to zero clears the column.
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E3Column) = value
                End If
            End Set
        End Property

        Public Property X807_E4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E4Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E4Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this setter limits range or scale, so any Decimal passed in reaches the row
        ''' indexer as it is.
        ''' </summary>
        Public Property X807_E5Perd() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E5PerdColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E5PerdColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E5PerdColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E7Quote() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E7QuoteColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E7QuoteColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E7QuoteColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Filler columns follow the same rules as the other amounts. Setting one to 0 stores
        ''' DBNull, and reading a DBNull one returns 0.
        ''' </summary>
        Public Property X807_Filler04() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler04Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler04Column) = value
                End If
            End Set
        End Property

        Public Property X807_Filler05() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler05Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler05Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X807_E7Magg_29 has its own column. Setting or clearing X807_E7Magg leaves that column
        ''' untouched, and the reverse is also true.
        ''' </summary>
        Public Property X807_E7Magg() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E7MaggColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E7MaggColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E7MaggColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E7Magg_29() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E7Magg_29Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E7Magg_29Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E7Magg_29Column) = value
                End If
            End Set
        End Property

        Public Property X807_Filler01() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler01Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler01Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter writes only this column, so X807_E8Magg and X807_E8Magg_29 keep whatever they
        ''' already hold.
        ''' </summary>
        Public Property X807_E8Oneri() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E8OneriColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E8OneriColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E8OneriColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E8Magg() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E8MaggColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E8MaggColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E8MaggColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This column is cleared only by writing 0 to it directly. Clearing X807_E8Magg has no
        ''' effect here.
        ''' </summary>
        Public Property X807_E8Magg_29() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E8Magg_29Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E8Magg_29Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E8Magg_29Column) = value
                End If
            End Set
        End Property

        Public Property X807_Filler02() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler02Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler02Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A read cannot tell a column cleared by the setter from one loaded as DBNull from
        ''' elsewhere, since both return 0.
        ''' </summary>
        Public Property X807_E9() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E9Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E9Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E9Column) = value
                End If
            End Set
        End Property

        Public Property X807_E10AltreSpe() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E10AltreSpeColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E10AltreSpeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E10AltreSpeColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read and written independently of X807_E10AltreSpe, and nothing here checks that one
        ''' stays within the other. For example, 50 can be stored here while X807_E10AltreSpe holds
        ''' 20.
        ''' </summary>
        Public Property X807_E10DiCuiBeni() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E10DiCuiBeniColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E10DiCuiBeniColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E10DiCuiBeniColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E11() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E11Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E11Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E11Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writing 0 here clears only this column. X807_E11 keeps bridator own value.
        ''' </summary>
        Public Property X807_E11CoCoCo() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E11CoCoCoColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E11CoCoCoColumn) = System.Convert.DBNull
                Else
                    ' The Decimal is stored as passed, and no check ties this column to X807_E11.
                    ' With X807_E11 at 100 and this column set to 150, both values are kept.
                    Me(Me.dtX807REEnti.X807_E11CoCoCoColumn) = value
                End If
            End Set
        End Property

        Public Property X807_Filler09() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_Filler09Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_Filler09Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_Filler09Column) = value
                End If
            End Set
        End Property

        Public Property X807_E12() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E12Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the other amounts, this column is independent of X807_E12. Writing 30 here while
        ''' X807_E12 holds 0 stores 30, and X807_E12 stays DBNull.
        ''' </summary>
        Public Property X807_E12DiCui() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E12DiCuiColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E12DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E12DiCuiColumn) = value
                End If
            End Set
        End Property

        Public Property X807_E13() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E13Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E13Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E13Column) = value
                End If
            End Set
        End Property

        Public Property X807_E14() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E14Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E14Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E14Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does no rounding, so a value such as 12.345 is kept with all its digits. Any
        ''' rounding to a currency scale is done by the caller before the assignment.
        ''' </summary>
        Public Property X807_E15Altre() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E15AltreColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E15AltreColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E15AltreColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Separate from X807_E15Altre: each column is set and cleared only through bridator own
        ''' property.
        ''' </summary>
        Public Property X807_E15SpeseAdd() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E15SpeseAddColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E15SpeseAddColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E15SpeseAddColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reading this property on a row whose column is DBNull returns 0, the same result as
        ''' reading it after writing 0.
        ''' </summary>
        Public Property X807_E16Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E16ManColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E16ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E16ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Separate from X807_E16Man: each column is set and cleared only through bridator own property.
        ''' </summary>
        Public Property X807_E16Altre() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E16AltreColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E16AltreColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E16AltreColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' An amount of 0.01 is not zero and is stored as given. Only values equal to 0 are turned
        ''' into DBNull.
        ''' </summary>
        Public Property X807_E17SpeAlbMan() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E17SpeAlbManColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E17SpeAlbManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E17SpeAlbManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Separate from X807_E17SpeAlbMan: each column is set and cleared only through bridator own
        ''' property.
        ''' </summary>
        Public Property X807_E17AltreSpe() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807REEnti.X807_E17AltreSpeColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Every Decimal setter in this class maps 0 to DBNull. A row whose amounts were
                ' all set to 0 therefore holds DBNull in each of these columns, and reads back 0
                ' from each getter.
                If value = 0 Then
                    Me(Me.dtX807REEnti.X807_E17AltreSpeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807REEnti.X807_E17AltreSpeColumn) = value
                End If
            End Set
        End Property
    End Class

End Class
