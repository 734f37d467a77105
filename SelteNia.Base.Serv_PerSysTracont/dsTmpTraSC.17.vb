Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X802RFSocRow
        Inherits DataRow

        ''' <summary>
        ''' This property sets the pattern used by every Decimal property in the row: DBNull reads
        ''' as 0, and 0 writes DBNull. A change to that rule has to be repeated in each of them, or
        ''' the row will treat zero inconsistently between columns.
        ''' </summary>
        Public Property X802_RitAttC1() As Decimal
            Get
                ' Nothing in the getter writes back to the row, so reading an unset amount as 0
                ' leaves the cell DBNull; only a setter can change what is stored.
                Try
                    ' Reading a DBNull cell, or a stored value that cannot convert to Decimal,
                    ' raises InvalidCastException here, and the handler turns it into 0. Only that
                    ' exception is caught. Any other error from the row indexer, such as one from
                    ' reading a deleted row, reaches the caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_RitAttC1Column), Decimal)
                Catch e As InvalidCastException
                    ' With this fallback, a caller that adds amounts treats each unset column as
                    ' zero. If X802_RitAttC1 is unset and X802_ProventiC1 holds 150, the sum is
                    ' 150 and no exception has to be handled.
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is never stored; it clears the column to DBNull. Writing 0 and never
                ' writing leave the row the same, and both read back as 0. A caller cannot tell an
                ' explicit zero from a missing amount. The column must allow DBNull, or this
                ' branch throws.
                If Value = 0D Then
                    ' Decimal equality ignores scale, so 0.00D also takes this branch and clears
                    ' the column. By contrast 0.001D is nonzero and is stored as given.
                    Me(Me.dtX802RFSoc.X802_RitAttC1Column) = System.Convert.DBNull
                Else
                    ' Any nonzero value, negatives included, is stored unchanged. No range check
                    ' or rounding happens in this setter.
                    Me(Me.dtX802RFSoc.X802_RitAttC1Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same read and write rule as X802_RitAttC1, on its own column. Every column handle in
        ''' this row comes from the dtX802RFSoc field, so that field has to be set before any of
        ''' these properties is used.
        ''' </summary>
        Public Property X802_ReddTrust_c1() As Decimal
            Get
                Try
                    ' The row indexer returns the default version of the cell. That is the current
                    ' value, or the proposed one between BeginEdit and EndEdit, so a read inside
                    ' an edit sees a value just written by a setter.
                    Return CType(Me(Me.dtX802RFSoc.X802_ReddTrust_c1Column), Decimal)
                Catch e As InvalidCastException
                    ' A cell that somehow holds a stored 0 also reads as 0. The getter therefore
                    ' gives the same answer for a stored zero, for DBNull and for a value that
                    ' cannot convert.
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Overwriting an amount with 0, for example 250 and then 0, leaves DBNull in the
                ' cell rather than 0. The next read returns 0 through the catch above.
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_ReddTrust_c1Column) = System.Convert.DBNull
                Else
                    ' Each assignment through the row indexer is a separate edit of one cell, so
                    ' the table's ColumnChanging and ColumnChanged events run once per setter
                    ' call, on both the clearing branch and this one.
                    Me(Me.dtX802RFSoc.X802_ReddTrust_c1Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' No property in this row reads another column. The amounts can be set in any order, and
        ''' one write never changes what another property returns.
        ''' </summary>
        Public Property X802_AV_CreFondC1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_CreFondC1Column), Decimal)
                Catch e As InvalidCastException
                    ' A caller that needs to know whether this amount was ever filled cannot rely
                    ' on this property, because 0 comes back either way. It has to test the cell
                    ' with the row's IsNull method instead.
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' Clearing an amount that is already DBNull still goes through the row
                    ' indexer, so even a write of 0 to an empty cell counts as an edit of the row.
                    Me(Me.dtX802RFSoc.X802_AV_CreFondC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_CreFondC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_CreEsteroC1() As Decimal
            Get
                Try
                    ' Option Strict Off makes this CType a run-time conversion from Object. A cell
                    ' holding another numeric type, such as an Integer 7, converts to 7D instead
                    ' of failing.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_CreEsteroC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_AV_CreEsteroC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_CreEsteroC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_CreAltriC1() As Decimal
            Get
                Try
                    ' If a cell ever held a Double too large for Decimal, such as 1E30, the
                    ' conversion would throw OverflowException. This handler catches only
                    ' InvalidCastException, so that error reaches the caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_CreAltriC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' The setter checks nothing against the other amounts. No total or rule across
                    ' fields is kept by this row, so any such check belongs to the code that calls
                    ' it.
                    Me(Me.dtX802RFSoc.X802_AV_CreAltriC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_CreAltriC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_RitC1() As Decimal
            Get
                Try
                    ' This read has the same three outcomes as every amount getter: the stored
                    ' Decimal, 0 for DBNull, or 0 for a value that does not convert.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_RitC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' If this assignment fails, for example because the row is deleted or the
                    ' column is read-only, the exception from the indexer passes straight to the
                    ' caller and the cell keeps its old value.
                    Me(Me.dtX802RFSoc.X802_AV_RitC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_RitC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_EccTrasC1() As Decimal
            Get
                Try
                    ' A reader cannot tell whether 0 here came from an explicit zero write, from a
                    ' row never filled, or from a bad stored value. Any logic that branches on "is
                    ' set" has to check DBNull itself.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_EccTrasC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' Writing -0.00D also lands in this branch, because it compares equal to 0D,
                    ' so no signed or scaled zero survives in the column.
                    Me(Me.dtX802RFSoc.X802_AV_EccTrasC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_EccTrasC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_AccTrasC1() As Decimal
            Get
                Try
                    ' With Option Strict Off, a cell holding the text "12.5" is parsed by this
                    ' conversion rather than rejected. Text that does not parse raises
                    ' InvalidCastException and reads as 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_AccTrasC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' A value set here is kept exactly as passed. The only change the setter ever
                    ' makes is zero becoming DBNull.
                    Me(Me.dtX802RFSoc.X802_AV_AccTrasC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_AccTrasC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_AV_ImpEstereC1() As Decimal
            Get
                Try
                    ' The catch swallows the conversion failure without logging, so a bad value in
                    ' this column shows up only as an unexpected 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_AV_ImpEstereC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_AV_ImpEstereC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AV_ImpEstereC1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_ProventiC1() As Decimal
            Get
                Try
                    ' Like every amount getter, this one never throws for DBNull, so callers can
                    ' read it on a freshly added row before any amount is set.
                    Return CType(Me(Me.dtX802RFSoc.X802_ProventiC1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    ' For example, writing 1000 stores 1000; writing 1000 and then 0 leaves the
                    ' cell empty, exactly as on a new row.
                    Me(Me.dtX802RFSoc.X802_ProventiC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ProventiC1Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-to-DBNull rule. A zero result written here erases any earlier value in the
        ''' column instead of storing 0.
        ''' </summary>
        Public Property X802_PlusvPatr() As Decimal
            Get
                Try
                    ' The getter does not look at the column's default value. A DBNull cell reads
                    ' as 0 here whatever default the column may declare.
                    Return CType(Me(Me.dtX802RFSoc.X802_PlusvPatrColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_PlusvPatrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PlusvPatrColumn) = Value
                End If
            End Set
        End Property
        Public Property X802_PlusvNoIrap() As Decimal
            Get
                Try
                    ' Reading this amount does not depend on X802_PlusvPatr or on any other
                    ' column, even where callers use them together.
                    Return CType(Me(Me.dtX802RFSoc.X802_PlusvNoIrapColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_PlusvNoIrapColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PlusvNoIrapColumn) = Value
                End If
            End Set
        End Property
        Public Property X802_Perd_PNIres() As Decimal
            Get
                Try
                    ' When this amount is set to 0 and then read, the result is 0, but the cell
                    ' itself is DBNull. Code that reads the row directly must handle DBNull rather
                    ' than a number.
                    Return CType(Me(Me.dtX802RFSoc.X802_Perd_PNIresColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_Perd_PNIresColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Perd_PNIresColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-to-DBNull rule. A zero written here cannot later be told apart from a field
        ''' that was never filled.
        ''' </summary>
        Public Property X802_F96() As Decimal
            Get
                Try
                    ' Same getter shape as the other amounts: the cast, then 0 on
                    ' InvalidCastException. Reading a deleted row is not covered by the catch.
                    Return CType(Me(Me.dtX802RFSoc.X802_F96Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F96Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F96Column) = Value
                End If
            End Set
        End Property
        Public Property X802_F97() As Decimal
            Get
                Try
                    ' The fallback returns 0D, the same value as Decimal's default, so a caller
                    ' gets 0 whether it reads this property or never reads it at all.
                    Return CType(Me(Me.dtX802RFSoc.X802_F97Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F97Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F97Column) = Value
                End If
            End Set
        End Property
        Public Property X802_F98_c1() As Decimal
            Get
                Try
                    ' The three X802_F98 amounts are independent columns. Setting one to 0 clears
                    ' only that cell and leaves the other two unchanged.
                    Return CType(Me(Me.dtX802RFSoc.X802_F98_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F98_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F98_c1Column) = Value
                End If
            End Set
        End Property
        Public Property X802_F98_c2() As Decimal
            Get
                Try
                    ' The second X802_F98 amount reads through its own column handle. A value
                    ' stored in the first one never appears here.
                    Return CType(Me(Me.dtX802RFSoc.X802_F98_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F98_c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F98_c2Column) = Value
                End If
            End Set
        End Property
        Public Property X802_F98_c3() As Decimal
            Get
                Try
                    ' An empty third X802_F98 amount reads as 0 even when the first two hold
                    ' values, so a sum of the three adds 0 for the gap.
                    Return CType(Me(Me.dtX802RFSoc.X802_F98_c3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F98_c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F98_c3Column) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This property sets the pattern for every String property in the row: "" plays the role
        ''' that 0 plays for amounts, and the setter adds a length cap.
        ''' </summary>
        Public Property X802_F99CodA() As String
            Get
                Try
                    ' Casting DBNull to String raises InvalidCastException, so an unset code reads
                    ' as an empty string instead of failing.
                    Return CType(Me(Me.dtX802RFSoc.X802_F99CodAColumn), String)
                Catch e As InvalidCastException
                    ' Here "" plays the role that 0 plays in the amount getters. An unset code and
                    ' a cell whose value cannot convert both return "".
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Comparing Nothing with "" gives True in Visual Basic. Both Nothing and an empty
                ' string therefore clear the column to DBNull. A string of spaces is not empty, so
                ' it is stored as given.
                If Value = "" Then
                    ' A string of spaces such as "   " is not equal to "", so it is kept. Only
                    ' Nothing or a true empty string empties the cell.
                    Me(Me.dtX802RFSoc.X802_F99CodAColumn) = System.Convert.DBNull
                Else
                    ' Codes keep only their first 4 characters, so "ABCDE" is stored as "ABCD" and
                    ' reads back that way. Shorter codes are stored whole.
                    Me(Me.dtX802RFSoc.X802_F99CodAColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each setter writes only bridator own column. Clearing an amount to 0 leaves the code stored
        ''' beside it in place, and clearing a code leaves bridator amount in place.
        ''' </summary>
        Public Property X802_F99ImpA() As Decimal
            Get
                Try
                    ' An amount can be stored while its code is empty. Writing 80 here with
                    ' X802_F99CodA unset stores 80 alone, and the code still reads "".
                    Return CType(Me(Me.dtX802RFSoc.X802_F99ImpAColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F99ImpAColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F99ImpAColumn) = Value
                End If
            End Set
        End Property
        Public Property X802_F99CodB() As String
            Get
                Try
                    ' The cap lives only in the setter. A longer value placed in the cell by
                    ' another route, such as loading the table, is returned whole by this getter.
                    Return CType(Me(Me.dtX802RFSoc.X802_F99CodBColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F99CodBColumn) = System.Convert.DBNull
                Else
                    ' Truncation is silent: "ABCDE" becomes "ABCD" with no exception, and "AB" is
                    ' kept as "AB". Leading spaces count, so "   XYZ" is stored as "   X".
                    Me(Me.dtX802RFSoc.X802_F99CodBColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X802_F99ImpB() As Decimal
            Get
                Try
                    ' This amount reads the same way whether or not X802_F99CodB is filled,
                    ' because the getter looks at this single column only.
                    Return CType(Me(Me.dtX802RFSoc.X802_F99ImpBColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F99ImpBColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F99ImpBColumn) = Value
                End If
            End Set
        End Property
        Public Property X802_F99CodC() As String
            Get
                Try
                    ' With Option Strict Off, a non-string value in this cell is turned into its
                    ' text form instead of failing, so a stored number 12 reads as "12".
                    Return CType(Me(Me.dtX802RFSoc.X802_F99CodCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F99CodCColumn) = System.Convert.DBNull
                Else
                    ' Case and inner spaces are not changed, so "ab c" is stored as "ab c". Only
                    ' the length is capped.
                    Me(Me.dtX802RFSoc.X802_F99CodCColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X802_F99ImpC() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F99ImpCColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F99ImpCColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F99ImpCColumn) = Value
                End If
            End Set
        End Property
        Public Property X802_F99CodD() As String
            Get
                Try
                    ' The fourth F99 code follows the same rules as the first three: "" for DBNull
                    ' on read, and DBNull for "" or Nothing on write.
                    Return CType(Me(Me.dtX802RFSoc.X802_F99CodDColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F99CodDColumn) = System.Convert.DBNull
                Else
                    ' A code of exactly 4 characters is stored unchanged. Only the fifth character
                    ' onward is dropped.
                    Me(Me.dtX802RFSoc.X802_F99CodDColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X802_F99ImpD() As Decimal
            Get
                Try
                    ' The fourth F99 amount is not linked to X802_F99CodD. Clearing either one
                    ' leaves the other as it was.
                    Return CType(Me(Me.dtX802RFSoc.X802_F99ImpDColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F99ImpDColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F99ImpDColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same empty-to-DBNull rule as the F99 codes, but the cap here is 2 characters.
        ''' </summary>
        Public Property X802_F100CodA() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F100CodAColumn), String)
                Catch e As InvalidCastException
                    ' As with the F99 codes, an unset F100 code reads as "" and never throws for
                    ' DBNull.
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F100CodAColumn) = System.Convert.DBNull
                Else
                    ' The F100 codes keep only 2 characters, not the 4 the F99 codes keep, so
                    ' "ABC" is stored as "AB". Values longer than 2 characters never round-trip
                    ' unchanged.
                    Me(Me.dtX802RFSoc.X802_F100CodAColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X802_F100ImpA() As Decimal
            Get
                Try
                    ' This amount keeps the zero-to-DBNull rule of the other amounts even though
                    ' the codes beside it use the 2-character cap. The cap applies only to
                    ' strings.
                    Return CType(Me(Me.dtX802RFSoc.X802_F100ImpAColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F100ImpAColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F100ImpAColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The second F100 code uses the same 2-character cap as X802_F100CodA, so "XYZ" is stored
        ''' as "XY" and a single "X" is kept whole.
        ''' </summary>
        Public Property X802_F100CodB() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F100CodBColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F100CodBColumn) = System.Convert.DBNull
                Else
                    ' Code that writes F99-style 4-character codes into this property loses the
                    ' last two characters without any error.
                    Me(Me.dtX802RFSoc.X802_F100CodBColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X802_F100ImpB() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F100ImpBColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F100ImpBColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F100ImpBColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The third F100 code reads and writes only its own column, separate from the F99 codes
        ''' with the same letter.
        ''' </summary>
        Public Property X802_F100CodC() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F100CodCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F100CodCColumn) = System.Convert.DBNull
                Else
                    ' For example, "1A" is stored as "1A", and "1AB" is stored as "1A".
                    Me(Me.dtX802RFSoc.X802_F100CodCColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X802_F100ImpC() As Decimal
            Get
                Try
                    ' The third F100 amount reads 0 when unset, whether or not X802_F100CodC holds
                    ' a code.
                    Return CType(Me(Me.dtX802RFSoc.X802_F100ImpCColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0D Then
                    Me(Me.dtX802RFSoc.X802_F100ImpCColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_F100ImpCColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The last F100 code shares the getter and setter rules of the other F100 codes: "" or
        ''' Nothing clears the cell, and anything else is cut to 2 characters.
        ''' </summary>
        Public Property X802_F100CodD() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_F100CodDColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RFSoc.X802_F100CodDColumn) = System.Convert.DBNull
                Else
                    ' After this write a read returns at most 2 characters, so comparing the
                    ' stored code with a longer input will not match.
                    Me(Me.dtX802RFSoc.X802_F100CodDColumn) = Left(Value, 2)
                End If
            End Set
        End Property
    End Class

End Class
