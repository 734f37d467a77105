' Typed accessors for one row of the X804IQ2Soc table, exposing each column as a Decimal or, in
' the last case, a Boolean instead of an Object. Every getter reads its cell through a column
' object reached via dtX804IQ2Soc and converts it with CType. When the cell holds DBNull, that
' conversion throws InvalidCastException, and the getter returns 0 or False instead. Every setter
' does the reverse: it writes 0 or False as DBNull and writes any other value unchanged. As a
' result, a zero amount and an empty cell are stored the same way and read back the same way, and
' a null check on a column sees written zeros as null.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X804IQ2SocRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Each property below uses this same two-way mapping on its own column, so a change to how
        ''' nulls are handled must be made in all of them to keep reads and writes symmetric.
        ''' </summary>
        Public Property X804_SpeTrasCorrVarAum2() As Decimal
            Get
                ' The cell is not tested for DBNull first. A null cell makes the conversion fail,
                ' and the Catch turns that failure into the default value.
                Try
                    ' CType on the boxed cell value is a runtime conversion, so a cell holding
                    ' another numeric type is converted to Decimal rather than rejected.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum2Column), Decimal)
                Catch e As InvalidCastException
                    ' Returning 0 for an empty cell mirrors the setter, which writes DBNull for 0,
                    ' so writing 0 and then reading gives back 0.
                    Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0D and 0.00D both take this branch, while
                ' 0.001D does not and is stored.
                If Value = 0 Then
                    ' Storing DBNull rather than 0 leaves the cell null, so DataRow.IsNull on this
                    ' column returns True after a caller sets 0.
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum2Column) = System.Convert.DBNull
                Else
                    ' Any nonzero value, including a negative one such as -150.75D, is passed to
                    ' the row as given.
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same mapping on a different column. Writing 7D and reading gives 7D; writing 0D stores
        ''' DBNull, and reading then gives 0D through the Catch.
        ''' </summary>
        Public Property X804_SpeTrasCorrVarAum3() As Decimal
            Get
                Try
                    ' Only the column object differs from the neighbouring properties; the indexer
                    ' picks this row's cell in that column.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Writing 0 to a cell that already holds DBNull still goes through the row
                ' indexer, so the table's column-change events fire for it as for any other write.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarAum3Column) = Value
                End If
            End Set
        End Property

        Public Property X804_Ded99AumDiv() As Decimal
            Get
                ' Only InvalidCastException is caught. Other failures of the indexer, such as
                ' reading a deleted row, still reach the caller.
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Ded99AumDivColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Because the test is on the value itself, this property cannot store an explicit
                ' zero, and a caller cannot tell a zero amount from a missing one.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Ded99AumDivColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Ded99AumDivColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp1AltVarAum() As Decimal
            Get
                Try
                    ' The getter never writes to the row, so reading an empty cell leaves it
                    ' DBNull rather than filling it with 0.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp1AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The setter hands the Decimal to the row unchanged; the column's own data type
                ' then decides how it is held.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp1AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp1AltVarAumColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp4AltVarAum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp4AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    ' A cell that is null and a cell that was loaded as 0 both read as 0 here, so
                    ' sums over these properties treat them alike.
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp4AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp4AltVarAumColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp5AltVarAum() As Decimal
            Get
                Try
                    ' No rounding or range check is done in this accessor; whatever the column
                    ' accepts is kept and returned.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp5AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Setting a property to the value its getter returned for an empty cell, 0, writes
                ' DBNull again, so copying values between rows preserves emptiness.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp5AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp5AltVarAumColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp6AltVarAum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp6AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Pattern as above: 2500D is stored as 2500D, and 0D becomes DBNull.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp6AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp6AltVarAumColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp11AltVarAum() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp11AltVarAumColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The comparison Value = 0 compares the Decimal with the literal 0, so only an
                ' exact zero is cleared; -0.0001D is kept.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp11AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp11AltVarAumColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_UtilFndRiscOnDed() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_UtilFndRiscOnDedColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Clearing to DBNull here depends on the column allowing nulls; the setter itself
                ' does not check this.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_UtilFndRiscOnDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_UtilFndRiscOnDedColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_AmmMarchiAvv() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_AmmMarchiAvvColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Each setter writes exactly one cell and touches no other column, so properties
                ' can be set in any order.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_AmmMarchiAvvColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_AmmMarchiAvvColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_VarDimIASIFRSc1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_VarDimIASIFRSc1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Same zero-to-DBNull rule applies to this column; a value of 1D is stored and
                ' read back as 1D.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_VarDimIASIFRSc1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_VarDimIASIFRSc1Column) = Value
                End If
            End Set
        End Property

        Public Property X804_Filler01() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Filler01Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' This column is handled exactly like the others; its getter and setter apply no
                ' special value.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Filler01Column) = Value
                End If
            End Set
        End Property

        Public Property X804_SpeTrasCorrVarDim1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Reading after writing 0 returns 0 only through the exception path, so a loop
                ' reading many empty cells raises and catches one exception per read.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim1Column) = Value
                End If
            End Set
        End Property

        Public Property X804_SpeTrasCorrVarDim2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' A nonzero value replaces whatever the cell held before, including DBNull.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim2Column) = Value
                End If
            End Set
        End Property

        Public Property X804_SpeTrasCorrVarDim3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_SpeTrasCorrVarDim3Column) = Value
                End If
            End Set
        End Property

        Public Property X804_Filler02() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Filler02Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Same rule: 0 clears the cell to DBNull, and any other amount is stored.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Filler02Column) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp2AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp2AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Writing 0.5D stores 0.5D; writing 0D after that clears the cell back to DBNull.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp2AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp2AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp3AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp3AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The getter's Try covers only the conversion of this one cell, so an empty cell
                ' elsewhere in the row does not affect this value.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp3AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp3AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp4AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp4AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp4AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp4AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp6AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp6AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Two properties with similar names read different column objects; each one writes
                ' and reads only its own column.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp6AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp6AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp7AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp7AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp7AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp7AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp8AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp8AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Same mapping: callers that need to know whether this amount was ever set must
                ' inspect the cell's null state directly, since this property reports 0 either
                ' way.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp8AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp8AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp9AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp9AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp9AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp9AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp10AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp10AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' A negative value such as -1D is nonzero, so it is stored and read back
                ' unchanged.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp10AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp10AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Imp11AltVarDim() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_Imp11AltVarDimColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_Imp11AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_Imp11AltVarDimColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_VarDivSucc() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_VarDivSuccColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Zero, including a zero with decimal places, is the only input that clears this
                ' cell.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_VarDivSuccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_VarDivSuccColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_ReddimpDetforf() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_ReddimpDetforfColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_ReddimpDetforfColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_ReddimpDetforfColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_RetCompAltSomme() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_RetCompAltSommeColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The setter has no Try, so any exception raised while writing the row propagates
                ' to the caller.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_RetCompAltSommeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_RetCompAltSommeColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_IntPassivi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_IntPassiviColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_IntPassiviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_IntPassiviColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_RetredAltriComp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_RetredAltriCompColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Same rule as the other Decimal accessors: 0 is stored as DBNull and read back as
                ' 0.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_RetredAltriCompColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_RetredAltriCompColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_DedCoopSociali() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX804IQ2Soc.X804_DedCoopSocialiColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Last Decimal accessor in the row. It follows the same rule, so a row with every
                ' amount set to 0 holds DBNull in all these columns.
                If Value = 0 Then
                    Me(Me.dtX804IQ2Soc.X804_DedCoopSocialiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804IQ2Soc.X804_DedCoopSocialiColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The one Boolean property uses the same convention, with False taking the place of 0.
        ''' </summary>
        Public Property X804_RipAnnoPrec1() As Boolean
            Get
                Try
                    ' A null cell makes CType to Boolean throw InvalidCastException, so an unset
                    ' flag reads as False.
                    Return CType(Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec1Column), Boolean)
                Catch e As InvalidCastException
                    ' An empty cell and a cell holding False both read as False, so this property
                    ' cannot tell them apart.
                    Return False
                End Try
            End Get
            Set
                ' Writing False clears the cell to DBNull, so a cell written through this property
                ' holds only True or DBNull.
                If Value = False Then
                    Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec1Column) = System.Convert.DBNull
                Else
                    ' True is the only value written as is.
                    Me(Me.dtX804IQ2Soc.X804_RipAnnoPrec1Column) = Value
                End If
            End Set
        End Property

    End Class

End Class
