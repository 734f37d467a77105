' Adds typed Decimal and Boolean accessors to the X808IQEnti row class of dsTmpTraSC, one property
' per column, each reaching its cell through the matching column object of dtX808IQEnti. Every
' getter casts the stored cell and turns the InvalidCastException raised by a DBNull cell into
' Decimal.Zero or False. Every setter writes DBNull for zero or False and the value itself
' otherwise. The two halves make zero/False and DBNull interchangeable in both directions, so a
' cell that was never filled and one set to zero read back the same. The properties share no state
' beyond the row and need no particular call order.
Imports System
Imports System.Data


Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X808IQEntiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Amount column where zero and an empty cell are treated as one value: the setter never
        ''' leaves a stored 0, and the getter reports 0 for an empty cell.
        ''' </summary>
        Public Property X808_Imp9AltVarDim() As Decimal
            Get
                ' A DBNull cell cannot be cast to Decimal, so the cast throws
                ' InvalidCastException; this Try turns that case into the zero default, and
                ' callers never see a null.
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp9AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Any other error from the row indexer
                    ' still reaches the caller, for example an ArgumentException for a column that
                    ' does not belong to this row's table.
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0, 0.00 and a negative zero all match here
                ' and are stored as DBNull; 0.01 does not match and is stored as written.
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    ' A zero amount is persisted as a null cell rather than a 0, so anything
                    ' reading the table directly must treat DBNull as zero to agree with the
                    ' getter.
                    Me(Me.dtX808IQEnti.X808_Imp9AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp9AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same storage rule as X808_Imp9AltVarDim. Set 250.75 and the cell holds 250.75; set 0 and
        ''' the cell holds DBNull, which reads back as 0.
        ''' </summary>
        Public Property X808_Imp10AltVarDim() As Decimal
            Get
                Try 
                    ' The cell is looked up through the column object held by dtX808IQEnti, not by
                    ' column name or ordinal.
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp10AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                ' Only exact zero is mapped to DBNull. A negative amount such as -40 is not equal
                ' to zero, so it is stored and read back as -40.
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_Imp10AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp10AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the Imp9, Imp10 and Imp11 accessors writes only its own column, so clearing one
        ''' by setting it to zero leaves the others untouched.
        ''' </summary>
        Public Property X808_Imp11AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp11AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_Imp11AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp11AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' After a zero write, reading returns Decimal.Zero with no scale, not the scale that was
        ''' written: set 0.000, then read, and the result is 0.
        ''' </summary>
        Public Property X808_VarDivSucc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_VarDivSuccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                ' The zero test runs before any write, so assigning zero to a cell that is already
                ' DBNull simply writes DBNull again.
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_VarDivSuccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_VarDivSuccColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because the getter absorbs the null case, a caller can add several of these properties
        ''' without null checks: 100 plus an empty cell plus 20.5 gives 120.5.
        ''' </summary>
        Public Property X808_IE34DaCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IE34DaContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                ' Clearing this amount takes a zero assignment; the setter offers no other way to
                ' write DBNull.
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IE34DaContColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IE34DaContColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter are symmetric: any nonzero value written comes back unchanged, and
        ''' zero comes back as zero through the DBNull path.
        ''' </summary>
        Public Property X808_RetCompAltSomme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_RetCompAltSommeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                ' For a row already attached to its table, writing DBNull here is still a cell
                ' change, so the row's state changes just as it would for a nonzero write.
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_RetCompAltSommeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RetCompAltSommeColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Zero and an empty cell are read identically, so an amount that was never entered cannot
        ''' be told apart from one entered as 0.
        ''' </summary>
        Public Property X808_IntPassivi() As Decimal
            Get
                Try 
                    ' CType unboxes the Object that the indexer returns; the cast fails only when
                    ' the cell holds something that cannot become a Decimal, such as DBNull.
                    Return CType(Me(Me.dtX808IQEnti.X808_IntPassiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IntPassiviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IntPassiviColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-DBNull convention. For example, 1,200.00 is stored as 1,200.00, and 0
        ''' becomes DBNull, then reads as 0.
        ''' </summary>
        Public Property X808_CorrAgrM1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CorrAgrM1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_CorrAgrM1Column) = System.Convert.DBNull
                Else
                    ' Only nonzero amounts reach this branch, so a stored cell for this column
                    ' never holds 0 when it was written through this property.
                    Me(Me.dtX808IQEnti.X808_CorrAgrM1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each accessor resolves its column anew on every call through dtX808IQEnti; no value is
        ''' cached in the row object.
        ''' </summary>
        Public Property X808_AcqxProdM1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AcqxProdM1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_AcqxProdM1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AcqxProdM1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that must tell a missing value from a true zero has to test the cell for DBNull
        ''' directly, because this getter hides the difference.
        ''' </summary>
        Public Property X808_RettCompensi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_RettCompensiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_RettCompensiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RettCompensiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern: writing 0 empties the cell, and reading an empty cell yields
        ''' 0.
        ''' </summary>
        Public Property X808_CostiAttEsRettc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CostiAttEsRettc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_CostiAttEsRettc1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CostiAttEsRettc1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A negative input such as -3.5 is stored as -3.5; the setter neither checks its sign nor
        ''' limits its range.
        ''' </summary>
        Public Property X808_DeduzRicercatori() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_DeduzRicercatoriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_DeduzRicercatoriColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_DeduzRicercatoriColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag column stored as True or DBNull. False is never written, so a False read cannot
        ''' tell an unset flag from one cleared on purpose.
        ''' </summary>
        Public Property X808_RipAnnoPrec1() As Boolean
            Get
                Try 
                    ' The indexer returns a boxed value; a stored Boolean unboxes directly, while
                    ' DBNull makes CType throw and drops to the False default.
                    Return CType(Me(Me.dtX808IQEnti.X808_RipAnnoPrec1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' Setting False clears the cell. For example, assigning False to a row that holds
                ' True leaves the cell DBNull, and the getter then returns False.
                If (value = false) Then
                    Me(Me.dtX808IQEnti.X808_RipAnnoPrec1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RipAnnoPrec1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor placed between the two Boolean flags; it keeps the zero-as-DBNull rule
        ''' and does not read or change either flag.
        ''' </summary>
        Public Property X808_CostiPrecBis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CostiPrecBisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_CostiPrecBisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CostiPrecBisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Set 75.25 and read 75.25; set 0 and read 0, with DBNull left in the cell between the
        ''' two.
        ''' </summary>
        Public Property X808_CostiLavAssPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_CostiLavAssPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_CostiLavAssPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_CostiLavAssPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Works like X808_RipAnnoPrec1 on a separate column: True is stored as True, and False
        ''' clears the cell to DBNull.
        ''' </summary>
        Public Property X808_RipAnnoPrec2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_RipAnnoPrec2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' Because False clears the cell, toggling the flag off and back on writes DBNull
                ' and then True rather than False and then True.
                If (value = false) Then
                    Me(Me.dtX808IQEnti.X808_RipAnnoPrec2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RipAnnoPrec2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does no rounding; a value such as 10.125 is stored as given, and any limit on
        ''' scale or precision rests with the column definition.
        ''' </summary>
        Public Property X808_OneriFinPrecBis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_OneriFinPrecBisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_OneriFinPrecBisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_OneriFinPrecBisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-DBNull storage. It is kept separate from X808_OneriFinPrecBis, and each
        ''' column is cleared on bridator own.
        ''' </summary>
        Public Property X808_OneriFinPrec() As Decimal
            Get
                ' An empty cell reads as 0 through the exception path, the same as every other
                ' amount in this row class.
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_OneriFinPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_OneriFinPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_OneriFinPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A zero assignment empties the cell; every nonzero amount, positive or negative, is
        ''' written unchanged.
        ''' </summary>
        Public Property X808_IS1c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IS1c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IS1c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IS1c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an empty cell goes through the caught exception, so a loop that reads many empty
        ''' cells pays the cost of an exception on each read.
        ''' </summary>
        Public Property X808_IS11c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IS11c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IS11c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IS11c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same True-or-DBNull storage as X808_RipAnnoPrec1. This flag lives in bridator own column,
        ''' apart from the amount X808_IS11c2.
        ''' </summary>
        Public Property X808_RipIS11c2() As Boolean
            Get
                ' Read as False whenever the cell is DBNull, whatever X808_IS11c2 holds.
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_RipIS11c2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                ' Clearing the flag does not touch X808_IS11c2; that amount keeps its value until
                ' it is set to zero separately.
                If (value = false) Then
                    Me(Me.dtX808IQEnti.X808_RipIS11c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_RipIS11c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A zero amount here is stored as DBNull independently of the X808_RipIS11c2 flag, so the
        ''' flag may be True while this amount reads 0.
        ''' </summary>
        Public Property X808_IS11c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IS11c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IS11c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IS11c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same symmetric mapping: 0 becomes DBNull on write, and DBNull becomes 0 on read.
        ''' </summary>
        Public Property X808_IS17DaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IS17DaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IS17DaContabColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IS17DaContabColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Writes only to its own column; setting it never changes X808_IS17DaContab.
        ''' </summary>
        Public Property X808_IS18DaContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_IS18DaContabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_IS18DaContabColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_IS18DaContabColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An entry of 0.00 is stored as DBNull and later reads as 0, so its original two-decimal
        ''' scale is not kept.
        ''' </summary>
        Public Property X808_ValProdEsclPat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_ValProdEsclPatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_ValProdEsclPatColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_ValProdEsclPatColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nonzero amounts round-trip exactly: 5,000 written is 5,000 read.
        ''' </summary>
        Public Property X808_PlusvEsclPat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_PlusvEsclPatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_PlusvEsclPatColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_PlusvEsclPatColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Zero clears the cell and any other amount is stored, the same as the other decimal
        ''' columns of this row.
        ''' </summary>
        Public Property X808_PatentAgevPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_PatentAgevPrecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_PatentAgevPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_PatentAgevPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter never returns a null, so code reading this amount needs no DBNull check of
        ''' its own.
        ''' </summary>
        Public Property X808_AltVarAumAdStudi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_AltVarAumAdStudiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_AltVarAumAdStudiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_AltVarAumAdStudiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the Imp12 and Imp13 accessors keeps its own column, so clearing one has no
        ''' effect on the other.
        ''' </summary>
        Public Property X808_Imp12AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp12AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_Imp12AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp12AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        Public Property X808_Imp13AltVarAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp13AltVarAumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_Imp13AltVarAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp13AltVarAumColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the Imp9 to Imp11 accessors, but on its own column: 0 clears the cell
        ''' and other amounts are stored as written.
        ''' </summary>
        Public Property X808_Imp14AltVarDim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_Imp14AltVarDimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_Imp14AltVarDimColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_Imp14AltVarDimColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like X808_ValProdEsclPat, but bound to a separate column, so the two values are stored
        ''' and cleared independently.
        ''' </summary>
        Public Property X808_ValProdEsclDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_ValProdEsclDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_ValProdEsclDocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_ValProdEsclDocColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the row class, following the same rule: set -12.5 and read -12.5; set 0
        ''' and the cell becomes DBNull, which reads as 0.
        ''' </summary>
        Public Property X808_PlusvEsclDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX808IQEnti.X808_PlusvEsclDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(System.Decimal.Zero, Decimal)
                End Try
            End Get
            Set
                If (value = CType(System.Decimal.Zero, Decimal)) Then
                    Me(Me.dtX808IQEnti.X808_PlusvEsclDocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808IQEnti.X808_PlusvEsclDocColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
