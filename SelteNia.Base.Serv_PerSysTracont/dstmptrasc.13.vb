Imports System
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes one amount cell under the rule shared by every property of this row.
        ''' Writing zero empties the cell, and reading an empty cell gives zero. Code that adds
        ''' several of these amounts together can use the properties directly, because empty cells
        ''' contribute 0 and never DBNull.
        ''' </summary>
        Public Property X802_AltreMinusv() As Decimal
            Get
                Try 
                    ' An empty cell holds DBNull, and casting DBNull to Decimal throws
                    ' InvalidCastException. The catch below turns that into zero, and any other
                    ' cell value that cannot be cast to Decimal also reads as zero instead of
                    ' failing. Other exceptions still reach the caller, such as the one ADO.NET
                    ' raises when this row has been deleted.
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreMinusvColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' New Decimal is 0D, the same value the setter turns into an empty cell, so a
                    ' write of zero followed by a read gives zero back.
                    Return New Decimal
                End Try
            End Get
            Set
                ' Zero is never stored as a number. 0, 0.00 and -0 all compare equal to zero, so
                ' each of them empties the cell, and a later read returns 0 again. A caller
                ' therefore cannot tell an amount set to zero from one never set. For example,
                ' assigning 0.00 leaves the cell as DBNull, while assigning -150.25 stores
                ' -150.25.
                If (value = 0) Then
                    ' If the column is defined to disallow nulls, ADO.NET rejects this assignment
                    ' with NoNullAllowedException. A zero amount cannot then be written through
                    ' this property.
                    Me(Me.dtX802RFSoc.X802_AltreMinusvColumn) = System.Convert.DBNull
                Else
                    ' Every non-zero value, negatives included, is written unchanged. Only an
                    ' exact zero is treated specially.
                    Me(Me.dtX802RFSoc.X802_AltreMinusvColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This and the remaining properties repeat the pattern of X802_AltreMinusv, each bound to
        ''' bridator own column. A change to the zero or empty-cell handling has to be made in every one
        ''' of them, or some amounts will read back differently from the others.
        ''' </summary>
        Public Property X802_MinusvEsenti() As Decimal
            Get
                ' The getter only reads. An empty cell therefore stays DBNull after any number of
                ' reads, and asking for a value never changes the row's RowState.
                Try 
                    ' The cell is looked up by the column object, not by name. CType on an Object
                    ' uses the Visual Basic runtime conversion, so a boxed Double, an Integer or a
                    ' numeric String in the cell is also converted, not just a stored Decimal.
                    Return CType(Me(Me.dtX802RFSoc.X802_MinusvEsentiColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' An empty cell and a stored 0 both come back here as 0. A caller that must
                    ' tell them apart has to test the cell with DataRow.IsNull on the same column
                    ' instead of reading this property.
                    Return New Decimal
                End Try
            End Get
            Set
                ' The Integer literal is widened to Decimal before the comparison, so only values
                ' numerically equal to zero match. For example, 0.0001 is non-zero and is stored
                ' as 0.0001, not emptied.
                If (value = 0) Then
                    ' Assigning through the indexer raises the owning table's ColumnChanging and
                    ' ColumnChanged events. Handlers therefore see DBNull, not 0, as the proposed
                    ' value whenever zero is written here.
                    Me(Me.dtX802RFSoc.X802_MinusvEsentiColumn) = System.Convert.DBNull
                Else
                    ' The boxed Decimal is handed to the column, which converts it to the column's
                    ' DataType. If that type cannot take the number, ADO.NET rejects the
                    ' assignment with an exception and the old cell value remains.
                    Me(Me.dtX802RFSoc.X802_MinusvEsentiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Copying an amount from one row to another through these properties changes a stored zero
        ''' into an empty cell. A cell loaded as 0 from the data source reads as 0, and writing that
        ''' 0 into the target row stores DBNull.
        ''' </summary>
        Public Property X802_AmmNoDedBeniMat() As Decimal
            Get
                Try 
                    ' The catch covers only InvalidCastException. A cell holding a Double such as
                    ' 1E+30 is outside the Decimal range, so its conversion throws
                    ' OverflowException, which is not caught here and reaches the caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmNoDedBeniMatColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' A DataTable.Select or RowFilter of the form "column = 0" does not match rows
                ' where zero was written here, because the cell is null. Those rows are found with
                ' "column IS NULL" instead.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmNoDedBeniMatColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmNoDedBeniMatColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataTable.Compute with Sum over this column skips DBNull cells. A column total computed
        ''' there therefore agrees with adding the property over the rows: cells of 100, empty and
        ''' -20 give 80 both ways.
        ''' </summary>
        Public Property X802_AmmNoDedBeniNoMat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmNoDedBeniNoMatColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' If every cell of the column is empty, Compute with Sum returns DBNull, while
                    ' adding this property over the rows gives 0. Code that switches between the
                    ' two has to map DBNull to 0.
                    Return New Decimal
                End Try
            End Get
            Set
                ' The setter neither rounds nor limits the scale of the value, so 1.005 is stored
                ' as 1.005. Any rounding of amounts has to be done by the caller before assigning.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmNoDedBeniNoMatColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmNoDedBeniNoMatColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each property reads and writes only its own cell. The amounts can therefore be assigned
        ''' in any order, and setting one never clears or changes another.
        ''' </summary>
        Public Property X802_AmmNoDed102bis() As Decimal
            Get
                Try 
                    ' Every empty cell reaches zero through a thrown and caught exception. A loop
                    ' reading many empty amounts pays for one exception per read, while
                    ' DataRow.IsNull answers the emptiness question without one.
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmNoDed102bisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' Writing zero to a cell that is already empty still goes through the indexer
                ' assignment. The change events fire even though the cell holds DBNull both before
                ' and after.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmNoDed102bisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmNoDed102bisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A row made by the table's NewRow starts each cell at the column's DefaultValue. Where
        ''' that default is DBNull, every amount of a fresh row reads as 0 before anything is
        ''' assigned.
        ''' </summary>
        Public Property X802_AmmNoDed104() As Decimal
            Get
                Try 
                    ' The indexer returns the Default version of the cell. That is the proposed
                    ' value while BeginEdit is open and the current value otherwise, so a read
                    ' inside an edit sees amounts written earlier in the same edit.
                    Return CType(Me(Me.dtX802RFSoc.X802_AmmNoDed104Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' If the column is ReadOnly, ADO.NET refuses the assignment. The zero-to-DBNull
                ' branch then throws just as the non-zero branch would.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AmmNoDed104Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AmmNoDed104Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriAmmoInded() As Decimal
            Get
                Try 
                    ' As in every getter here, the exception variable e is never read. Only the
                    ' type of the exception decides whether a read falls back to zero.
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriAmmoIndedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' Negative amounts are not treated as zero: -0.01 fails this test, is stored, and
                ' reads back as -0.01.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriAmmoIndedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriAmmoIndedColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A round trip works as expected for non-zero values. Assigning 1250.40 stores 1250.40 and
        ''' a read returns it. Assigning 0 and then 1250.40 first empties the cell and then fills
        ''' it, so only the last write counts.
        ''' </summary>
        Public Property X802_VariazExArt_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VariazExArt_c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' Because zero and empty are merged, this setter cannot mark the amount as
                ' explicitly zero. Storing a real 0 needs a direct indexer assignment to the
                ' column that does not go through this property.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VariazExArt_c2() As Decimal
            Get
                Try 
                    ' Two rows compare equal through these properties when one cell is empty and
                    ' the other holds a loaded 0, since both read as 0. Comparing the raw cells
                    ' would find DBNull and 0 different.
                    Return CType(Me(Me.dtX802RFSoc.X802_VariazExArt_c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal has no NaN or infinity, so the only special case the setter can meet is zero.
        ''' Every other value from Decimal.MinValue to Decimal.MaxValue takes the Else branch
        ''' unchanged.
        ''' </summary>
        Public Property X802_VariazExArt_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VariazExArt_c3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VariazExArt_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltreSpSost() As Decimal
            Get
                Try 
                    ' A read returns the cell's current value, not the Original version kept for
                    ' change tracking. After a write of 0, Original still holds what was loaded
                    ' until AcceptChanges is called.
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpSostColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpSostColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpSostColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_CostiInd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiIndColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' Suppose this cell was loaded as 0. Writing 0 here replaces it with DBNull and
                ' marks the row Modified, so change tracking reports the row as changed and saving
                ' it writes null over the stored zero.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_CostiIndColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiIndColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltreSpese() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltreSpeseColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltreSpeseColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltreSpeseColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataSet.WriteXml leaves out the element of a DBNull cell. An amount set to zero through
        ''' this property is therefore missing from the written XML rather than written as 0.
        ''' </summary>
        Public Property X802_SpeRappInded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeRappIndedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeRappIndedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeRappIndedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_SpeRappDed100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeRappDed100Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeRappDed100Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeRappDed100Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Code that checks for a zero amount can test the property with = 0. The test is true both
        ''' for empty cells and for cells that hold 0.
        ''' </summary>
        Public Property X802_SpeDedParziale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeDedParzialeColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeDedParzialeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeDedParzialeColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as the other amounts: zero is stored as an empty cell and an empty
        ''' cell reads as zero.
        ''' </summary>
        Public Property X802_Filler15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler15Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Filler15Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler15Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_SpeAlb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeAlbColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeAlbColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeAlbColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Values are not checked for sign or size. Any non-zero Decimal reaches the column, and
        ''' only the column's own type or constraints can reject it.
        ''' </summary>
        Public Property X802_Art105_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Art105_c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Art105_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Art105_c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AltriAccSval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriAccSvalColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriAccSvalColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriAccSvalColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A getter never raises the table's change events; only assignments through the setters
        ''' do. Handlers on the table therefore react to writes, not to reads.
        ''' </summary>
        Public Property X802_SinistriAltro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SinistriAltroColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SinistriAltroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SinistriAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_SinistriC3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SinistriC3Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SinistriC3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SinistriC3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Sinistri_c2() As Decimal
            Get
                Try 
                    ' A boxed Integer 5 or a String "5" in the cell reads as 5 through this CType,
                    ' because the conversion accepts more than boxed Decimal values.
                    Return CType(Me(Me.dtX802RFSoc.X802_Sinistri_c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Sinistri_c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Sinistri_c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_SpEccQuotaDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpEccQuotaDedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' Reads have no side effect, so the order of reads inside a calculation does not
                ' matter. Two reads of the same cell give the same value unless a write comes
                ' between them.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpEccQuotaDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpEccQuotaDedColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_DiffCambiAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_DiffCambiAumColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_DiffCambiAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DiffCambiAumColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning -0 empties the cell, and a later read returns 0. Assigning 75.5 afterwards
        ''' stores 75.5, which reads back unchanged.
        ''' </summary>
        Public Property X802_P_Rimanenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_P_RimanenzaColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_P_RimanenzaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_P_RimanenzaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_P_Opere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_P_OpereColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_P_OpereColumn) = System.Convert.DBNull
                Else
                    ' Inside an edit opened with BeginEdit, this write sets the proposed value.
                    ' CancelEdit drops it and EndEdit keeps it, for the zero-as-DBNull case as for
                    ' any number.
                    Me(Me.dtX802RFSoc.X802_P_OpereColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_P_SedeMan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_P_SedeManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_P_SedeManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_P_SedeManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDivAum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDivAumColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDivAumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDivAumColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Summing amounts needs no DBNull checks. For cells holding 300, empty and -45.5, adding
        ''' the three properties gives 254.5.
        ''' </summary>
        Public Property X802_QuoLeaseBk_03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_QuoLeaseBk_03Column),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_QuoLeaseBk_03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_QuoLeaseBk_03Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_QuoPlusvCess() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_QuoPlusvCessColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_QuoPlusvCessColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_QuoPlusvCessColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RejectChanges returns the row to its Original values. A cell emptied here by writing
        ''' zero can therefore come back as a stored 0 or as any earlier number.
        ''' </summary>
        Public Property X802_AltriEsPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_AltriEsPrecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_AltriEsPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_AltriEsPrecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_SpeTrasfContab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_SpeTrasfContabColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set
                ' If writes are made only through these setters, each cell holds either DBNull or
                ' a non-zero value. A stored 0 can only come from loaded data or from a direct
                ' indexer assignment.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_SpeTrasfContabColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_SpeTrasfContabColumn) = value
                End If
            End Set
        End Property
    End Class
    
End Class
