Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every amount in this row keeps the same rule. Zero is never stored, because a zero
        ''' becomes DBNull, and DBNull reads back as zero. An unset amount and one set to zero
        ''' therefore look the same to callers, and IsNull on the column is true for both.
        ''' </summary>
        Public Property X802_CR_SvalC1() As Decimal
            Get
                Try 
                    ' A DBNull cell makes this Decimal conversion throw InvalidCastException, and
                    ' the catch turns that into 0. Only that exception is caught, so other
                    ' failures still reach the caller, such as reading a row that has been
                    ' deleted.
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_SvalC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The fallback has no decimal places, so a cleared amount formats as "0" even
                    ' when other rows in the same column hold values such as 12.50.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The test compares the Decimal value, not bridator text, so 0.00 is cleared to DBNull
                ' like 0. Any nonzero amount is stored as given, and that includes negatives such
                ' as -5 and small fractions such as 0.001.
                If (value = 0)  Then
                    ' Writing through the row indexer is the standard DataRow path, so the table's
                    ' ColumnChanging and ColumnChanged events fire for this column, and a row that
                    ' was Unchanged becomes Modified.
                    Me(Me.dtX802RFSoc.X802_CR_SvalC1Column) = Global.System.Convert.DBNull
                Else
                    ' The Decimal keeps its scale when it is stored, so 1.50 reads back as 1.50
                    ' and formats with two places, while 1.5 reads back as 1.5. The two still
                    ' compare equal.
                    Me(Me.dtX802RFSoc.X802_CR_SvalC1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property applies the same amount rule as X802_CR_SvalC1, and only the column
        ''' differs. Every Decimal property in this row repeats the pattern, so a change to the rule
        ''' has to be copied to each of them to keep them consistent.
        ''' </summary>
        Public Property X802_CR_RivCreC1() As Decimal
            Get
                Try 
                    ' CType here is the Visual Basic conversion, not a plain unbox. Under Option
                    ' Strict Off, a cell holding any value that converts to Decimal reads through.
                    ' Content that cannot convert raises InvalidCastException and reads as 0, the
                    ' same as a null cell.
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_RivCreC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal can carry a signed zero such as -0.0, and it compares equal to 0, so it
                ' takes this branch and is cleared instead of stored.
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_CR_RivCreC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CR_RivCreC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CR_RisFinC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_RisFinC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Because a null cell and a zero both read back as 0, summing this getter over
                    ' several rows needs no null checks. Rows holding 10, nothing and -4 total 6.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    ' This replaces only the current version of the cell. For a row whose earlier
                    ' changes were accepted, the Original version still holds the old amount until
                    ' AcceptChanges, so RejectChanges brings that amount back.
                    Me(Me.dtX802RFSoc.X802_CR_RisFinC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CR_RisFinC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CR_ValoreC1() As Decimal
            Get
                Try 
                    ' The indexer reads the default version of the row. Inside BeginEdit that is
                    ' the proposed value, so a value set earlier in the same edit is already
                    ' visible here.
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_ValoreC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_CR_ValoreC1Column) = Global.System.Convert.DBNull
                Else
                    ' No rounding happens in this setter, so 12.345 is stored with all three
                    ' decimal places.
                    Me(Me.dtX802RFSoc.X802_CR_ValoreC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CR_AmmCompC2() As Decimal
            Get
                Try 
                    ' A null cell makes every read throw and catch an exception, which is costly
                    ' in a loop over many rows. Testing IsNull on the column first gives the same
                    ' 0 without the throw.
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_AmmCompC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_CR_AmmCompC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CR_AmmCompC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CR_ValoreC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CR_ValoreC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_CR_ValoreC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CR_ValoreC2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This amount pairs with X802_PerditaCrediti_Fis below, and both follow the zero rule.
        ''' Their difference can therefore be taken by plain subtraction with an unset side counted
        ''' as 0, so 100 and an unset value give 100.
        ''' </summary>
        Public Property X802_PerditaCrediti_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerditaCrediti_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_PerditaCrediti_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerditaCrediti_BilColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other two _Bil amounts, this one has no _Fis counterpart in this row.
        ''' </summary>
        Public Property X802_UtilFondo_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_UtilFondo_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_UtilFondo_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_UtilFondo_BilColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PerdNoRil_Bil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerdNoRil_BilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_PerdNoRil_BilColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerdNoRil_BilColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PerditaCrediti_Fis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerditaCrediti_FisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_PerditaCrediti_FisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerditaCrediti_FisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A negative value is kept as it is. So -50 here and 50 in X802_PerdNoRil_Bil sum to 0
        ''' when read back, even though neither cell is null.
        ''' </summary>
        Public Property X802_PerdNoRil_Fis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerdNoRil_FisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_PerdNoRil_FisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerdNoRil_FisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The code properties follow the string form of the amount rule. Empty becomes DBNull,
        ''' DBNull reads back as "", and any other value is cut to bridator first three characters.
        ''' Setting "XYZW" and reading it back gives "XYZ".
        ''' </summary>
        Public Property X802_S74CodEst1() As String
            Get
                Try 
                    ' In Visual Basic, converting DBNull to String throws InvalidCastException, so
                    ' a null cell reaches the catch and reads as "" rather than Nothing.
                    Return CType(Me(Me.dtX802RFSoc.X802_S74CodEst1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The result is never Nothing, so callers can use members such as Length
                    ' without a null check, and a cleared code has Length 0.
                    Return "" 
                End Try
            End Get
            Set
                ' Visual Basic string comparison treats Nothing as equal to "", so both Nothing
                ' and "" clear the cell to DBNull. A string of spaces is not empty, so it is
                ' stored, cut to three characters like any other value.
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S74CodEst1Column) = Global.System.Convert.DBNull
                Else
                    ' Left keeps at most three characters, so "ABCDE" is stored as "ABC" and "AB"
                    ' stays "AB". Nothing signals the cut, so a longer value read back will not
                    ' equal the value that was set.
                    Me(Me.dtX802RFSoc.X802_S74CodEst1Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property keeps the rules of X802_S74CodEst1. Each code slot writes only its own
        ''' column, so clearing slot 1 does not shift slot 2 or slot 3 down.
        ''' </summary>
        Public Property X802_S74CodEst2() As String
            Get
                Try 
                    ' The stored text comes back exactly as stored, with no trimming and no change
                    ' of case. So "ab " is returned as "ab ".
                    Return CType(Me(Me.dtX802RFSoc.X802_S74CodEst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S74CodEst2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S74CodEst2Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X802_S74CodEst3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S74CodEst3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S74CodEst3Column) = Global.System.Convert.DBNull
                Else
                    ' Left counts UTF-16 code units. A character outside the Basic Multilingual
                    ' Plane that starts in the third position is therefore split, and only its
                    ' first half is stored.
                    Me(Me.dtX802RFSoc.X802_S74CodEst3Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This value is typed as a string and goes through the same three-character cut as the
        ''' codes. A longer entry is shortened without error, so "1234" is stored as "123".
        ''' </summary>
        Public Property X802_S77Numc1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S77Numc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S77Numc1Column) = Global.System.Convert.DBNull
                Else
                    ' Under Option Strict Off, a number passed by the caller is turned into a
                    ' String before this setter runs. Assigning 12345 stores "123", and assigning
                    ' 0 stores "0" rather than DBNull, because "0" is not empty.
                    Me(Me.dtX802RFSoc.X802_S77Numc1Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Although it sits among the string fields, this is an amount, so zero becomes DBNull and
        ''' a null cell reads back as 0 instead of "".
        ''' </summary>
        Public Property X802_S77Impc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S77Impc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A text argument is converted to Decimal before this setter runs. Text that is
                ' not a number, such as "abc", fails with InvalidCastException in the caller and
                ' leaves the cell unchanged.
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S77Impc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S77Impc2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' In this group the c1 and c3 slots are strings and the c2 and c4 slots are amounts. Code
        ''' that fills the four columns in a loop must pick the type slot by slot.
        ''' </summary>
        Public Property X802_S77Numc3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S77Numc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S77Numc3Column) = Global.System.Convert.DBNull
                Else
                    ' A value of exactly three characters, such as "999", is stored whole. "1000"
                    ' loses its last digit and is stored as "100", which changes its numeric
                    ' meaning.
                    Me(Me.dtX802RFSoc.X802_S77Numc3Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X802_S77Impc4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S77Impc4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S77Impc4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S77Impc4Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This string follows the same rules as X802_S77Numc1: "" or Nothing clears the cell, and
        ''' anything longer than three characters is cut.
        ''' </summary>
        Public Property X802_S78Numc1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S78Numc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                ' Setting a value that was read back from this getter changes nothing further,
                ' because it is already three characters or fewer and a second cut keeps it whole.
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S78Numc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S78Numc1Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X802_S78Impc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S78Impc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Clearing this amount touches only its own column. X802_S78Numc1 keeps its text,
                ' so a row can hold a number string with no amount beside it.
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S78Impc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S78Impc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S78Numc3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S78Numc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return "" 
                End Try
            End Get
            Set
                If (value = "")  Then
                    Me(Me.dtX802RFSoc.X802_S78Numc3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S78Numc3Column) = Microsoft.VisualBasic.Left(value,3)
                End If
            End Set
        End Property
        
        Public Property X802_S78Impc4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S78Impc4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S78Impc4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S78Impc4Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From here to X802_PNDaContab, each amount owns one column and follows the same zero
        ''' rule. No setter reads or updates another column, so nothing here keeps a total in step
        ''' when one amount changes.
        ''' </summary>
        Public Property X802_S92ImmImmat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S92ImmImmatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S92ImmImmatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S92ImmImmatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S93_c1FdoAmmort() As Decimal
            Get
                Try 
                    ' Here c1 and c2 name two separate Decimal columns. This differs from the S77
                    ' and S78 groups, where the c1 slot holds text.
                    Return CType(Me(Me.dtX802RFSoc.X802_S93_c1FdoAmmortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S93_c1FdoAmmortColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S93_c1FdoAmmortColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S93_c2ImmMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S93_c2ImmMatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S93_c2ImmMatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S93_c2ImmMatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S94ImmFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S94ImmFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S94ImmFinColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S94ImmFinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S95Rimanenze() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S95RimanenzeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S95RimanenzeColumn) = Global.System.Convert.DBNull
                Else
                    ' No range check runs here, so any Decimal from Decimal.MinValue to
                    ' Decimal.MaxValue is stored, as long as it is not zero.
                    Me(Me.dtX802RFSoc.X802_S95RimanenzeColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S96CrClienti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S96CrClientiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is turned into 0. An OverflowException from the
                    ' conversion, such as one raised by a cell holding a Double beyond Decimal's
                    ' range, passes to the caller.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S96CrClientiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S96CrClientiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S97AltriCred() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S97AltriCredColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Inside BeginEdit, this assignment changes only the proposed version. The current
                ' value of the cell changes when EndEdit runs.
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S97AltriCredColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S97AltriCredColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S98AttFinNoImm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S98AttFinNoImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S98AttFinNoImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S98AttFinNoImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S99DispLiq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S99DispLiqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S99DispLiqColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S99DispLiqColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_S100RatRiscAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S100RatRiscAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_S100RatRiscAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S100RatRiscAttColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PNDaContab() As Decimal
            Get
                Try 
                    ' The getter never writes to the row, so reading an unset amount leaves the
                    ' cell DBNull. Only setting a nonzero value fills it.
                    Return CType(Me(Me.dtX802RFSoc.X802_PNDaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0)  Then
                    Me(Me.dtX802RFSoc.X802_PNDaContabColumn) = Global.System.Convert.DBNull
                Else
                    ' When this column is written only through this property, a non-null cell
                    ' always holds a value other than 0. A stored 0 can therefore only have come
                    ' from a direct write to the indexer.
                    Me(Me.dtX802RFSoc.X802_PNDaContabColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
