Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' All Decimal properties in this row share one rule: writing zero empties the cell and
        ''' reading an empty cell returns zero. A round trip keeps the number but loses the
        ''' difference between empty and zero.
        ''' </summary>
        Public Property X802_VarDimVal40() As Decimal
            Get
                ' An empty cell is detected by letting the cast fail rather than testing IsNull
                ' first. Every read of an empty cell therefore throws and catches an exception,
                ' which adds up when many empty rows are read in a loop.
                Try 
                    ' CType cannot convert DBNull to Decimal and raises InvalidCastException,
                    ' which the Catch below turns into zero. Other exceptions are not caught and
                    ' reach the caller, for example reading a deleted row or a Nothing table
                    ' field.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal40Column),Decimal)
                Catch e As InvalidCastException
                    ' A zero here means either an empty cell or a stored zero. Since the setter
                    ' never stores zero, callers cannot tell "not entered" from "entered as 0"
                    ' through this property.
                    Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0 and 0.00 both pass this test and end up as
                ' DBNull. For example, setting 0.00 and reading it back gives 0, while setting
                ' 12.50 reads back 12.50 unchanged.
                If (value = 0) Then
                    ' DBNull keeps the cell empty instead of holding 0, so IsNull on this column
                    ' returns True after a zero is written. If the column disallowed nulls, this
                    ' assignment would throw NoNullAllowedException.
                    Me(Me.dtX802RFSoc.X802_VarDimVal40Column) = System.Convert.DBNull
                Else
                    ' Every nonzero value is stored as given, negative amounts included; only the
                    ' zero test above empties the cell.
                    Me(Me.dtX802RFSoc.X802_VarDimVal40Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Works like X802_VarDimVal40 but on its own column, so writing it changes no other cell
        ''' and the properties of one row can be set in any order.
        ''' </summary>
        Public Property X802_VarDimVal42() As Decimal
            Get
                Try 
                    ' The indexer with a DataColumn returns the default version of the cell.
                    ' Between BeginEdit and EndEdit that is the proposed value, otherwise the
                    ' current one, so a value set during an edit reads back before the edit is
                    ' committed.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal42Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' The literal 0 is widened to Decimal and compared exactly. A tiny amount such as
                ' 0.0000001 fails this test and is stored unchanged, because nothing is rounded
                ' before the check.
                If (value = 0) Then
                    ' Convert.DBNull is the same object as DBNull.Value, the marker a DataRow uses
                    ' for an empty cell.
                    Me(Me.dtX802RFSoc.X802_VarDimVal42Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal42Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal46() As Decimal
            Get
                Try 
                    ' The column object must belong to the table that owns this row. A column from
                    ' another table makes the indexer throw ArgumentException, which is not caught
                    ' here, so the zero fallback covers only empty cells.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal46Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Decimal keeps a sign on zero, yet -0.00 compares equal to 0. A negative zero
                ' produced by arithmetic therefore also empties the cell and later reads back as
                ' plain 0.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal46Column) = System.Convert.DBNull
                Else
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and moves an Unchanged row to Modified. A handler that
                    ' throws in ColumnChanging stops the write, and its exception reaches the
                    ' caller of this setter.
                    Me(Me.dtX802RFSoc.X802_VarDimVal46Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal47() As Decimal
            Get
                Try 
                    ' Worked read: a cell holding 1500.75 is unboxed by CType and returned as
                    ' 1500.75, while an empty cell makes CType throw and the Catch returns 0.
                    ' Reads never change the row's RowState.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal47Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Example: on a row loaded with 250 and then accepted, setting 0 leaves the
                ' original version at 250 while the current version becomes DBNull. RejectChanges
                ' brings 250 back, and a data adapter update sends NULL rather than 0 for this
                ' column.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal47Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal47Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal48() As Decimal
            Get
                Try 
                    ' Because empty cells read as 0, code that adds several of these properties
                    ' needs no null checks: 100, an empty cell and 40 sum to 140.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal48Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' The setter checks no range. Any nonzero Decimal from Decimal.MinValue to
                    ' Decimal.MaxValue is handed to the column, and only constraints set on the
                    ' column itself can refuse it.
                    Me(Me.dtX802RFSoc.X802_VarDimVal48Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal48Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal49() As Decimal
            Get
                Try 
                    ' Copying through properties keeps emptiness: assigning rowA's
                    ' X802_VarDimVal49 to rowB's reads 0 from an empty cell in rowA, and this
                    ' setter turns that 0 back into DBNull in rowB.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal49Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' Since zero is stored as DBNull, a DataTable.Select or DataView.RowFilter
                    ' testing this column for = 0 matches none of these rows. An IS NULL test is
                    ' needed to find amounts that were set to zero.
                    Me(Me.dtX802RFSoc.X802_VarDimVal49Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal49Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal50Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' In a DataView sorted ascending on this column, empty cells come before every
                    ' value. For example, -5, an amount written as 0 and 3 sort as the emptied
                    ' one, then -5, then 3.
                    Me(Me.dtX802RFSoc.X802_VarDimVal50Column) = System.Convert.DBNull
                Else
                    ' DataRow writes are not synchronized, so setting these properties from
                    ' several threads on the same table needs locking outside this class.
                    Me(Me.dtX802RFSoc.X802_VarDimVal50Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal51() As Decimal
            Get
                Try 
                    ' For a row made by NewRow, the cell starts at the column's DefaultValue,
                    ' which is DBNull unless set otherwise, so this getter returns 0 before
                    ' anything is written.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal51Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' Writing zero to a row that is still Detached or Added only puts DBNull in
                    ' the cell. The row keeps that state, and when it is later inserted this
                    ' column goes out as NULL.
                    Me(Me.dtX802RFSoc.X802_VarDimVal51Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal51Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal52() As Decimal
            Get
                Try 
                    ' Nothing is cached between calls. Each read goes back to the cell, so a
                    ' change made through the untyped indexer shows up on the next read.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal52Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal52Column) = System.Convert.DBNull
                Else
                    ' DataSet.WriteXml leaves out elements for DBNull cells, so an amount set to
                    ' zero is missing from XML output. After ReadXml that cell is empty again and
                    ' therefore reads as 0.
                    Me(Me.dtX802RFSoc.X802_VarDimVal52Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal53() As Decimal
            Get
                Try 
                    ' A ColumnChanging handler can replace ProposedValue, in which case the value
                    ' read here differs from the one last passed to the setter.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal53Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal53Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal53Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-empty handling as the surrounding amounts, so this column never holds an
        ''' explicit zero.
        ''' </summary>
        Public Property X802_Filler40() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler40Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_Filler40Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler40Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal55() As Decimal
            Get
                Try 
                    ' DataTable.Compute aggregates skip DBNull cells, so amounts set to zero add
                    ' nothing to Sum, as expected. Avg behaves differently: 10, 0 and 20 average
                    ' 15, not 10, because the emptied cell is left out of the count.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal55Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal55Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal55Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal56() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal56Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal56Column) = System.Convert.DBNull
                Else
                    ' If the column's ReadOnly flag is set, both branches throw ReadOnlyException,
                    ' since zero and nonzero values alike are written through the indexer.
                    Me(Me.dtX802RFSoc.X802_VarDimVal56Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal57() As Decimal
            Get
                Try 
                    ' The exception cost is paid only for empty cells, and that includes every
                    ' amount that was set to zero. Rows holding many zeros therefore read more
                    ' slowly than rows holding values.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal57Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal57Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal57Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal58() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal58Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal58Column) = System.Convert.DBNull
                Else
                    ' Nonzero values keep full Decimal precision. Nothing rounds them to a fixed
                    ' number of decimals before storing, so 10.005 stays 10.005.
                    Me(Me.dtX802RFSoc.X802_VarDimVal58Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal59() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal59Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal59Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal59Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal60Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal60Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal60Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal61() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal61Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal61Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal61Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal62() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal62Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal62Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal62Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal63() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal63Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal63Column) = System.Convert.DBNull
                Else
                    ' Only the last write counts: writing 0 after 80 leaves the cell empty, and
                    ' writing 80 after that fills it again.
                    Me(Me.dtX802RFSoc.X802_VarDimVal63Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal64() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal64Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal64Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal64Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal65() As Decimal
            Get
                Try 
                    ' Inside BeginEdit, CancelEdit discards values set through these setters,
                    ' including zeros stored as DBNull. The getter then returns the value held
                    ' before the edit, or 0 if that was empty.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal65Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal65Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal65Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-empty handling as the surrounding amounts, so this column never holds an
        ''' explicit zero.
        ''' </summary>
        Public Property X802_FILLER41() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_FILLER41Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_FILLER41Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_FILLER41Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal67() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal67Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal67Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal67Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal70() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal70Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal70Column) = System.Convert.DBNull
                Else
                    ' The boxed Decimal is stored as given, and the setter does nothing after the
                    ' assignment, so no other column or row is touched by a write here.
                    Me(Me.dtX802RFSoc.X802_VarDimVal70Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal75() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal75Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal75Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal75Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_VarDimVal76() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal76Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal76Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal76Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter only reads what was last written to this column; nothing in this row derives
        ''' it from the other properties.
        ''' </summary>
        Public Property X802_PerdPart_TOT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerdPart_TOTColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_PerdPart_TOTColumn) = System.Convert.DBNull
                Else
                    ' A calculated amount that comes out at exactly zero leaves this column empty.
                    ' A later read then returns 0, exactly as if the property had never been set.
                    Me(Me.dtX802RFSoc.X802_PerdPart_TOTColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_ReddPartAltro() As Decimal
            Get
                Try 
                    ' Worked read: a cell holding -42.3 returns -42.3. The getter never changes
                    ' the sign or clamps negative values to zero.
                    Return CType(Me(Me.dtX802RFSoc.X802_ReddPartAltroColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_ReddPartAltroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ReddPartAltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_RedPartAltroMin() As Decimal
            Get
                Try 
                    ' Nothing here ties this value to X802_ReddPartAltro. Each is read and written
                    ' on its own, and no check keeps one above or below the other.
                    Return CType(Me(Me.dtX802RFSoc.X802_RedPartAltroMinColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RedPartAltroMinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RedPartAltroMinColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_PerdPart_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_PerdPart_c1Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_PerdPart_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_PerdPart_c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like every property here, a cleared value and a written zero read back identically as 0.
        ''' </summary>
        Public Property X802_RitPrecC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RitPrecC1Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RitPrecC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RitPrecC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RitProvC1() As Decimal
            Get
                Try 
                    ' Reading this property from a row in a DataView goes through the same cell,
                    ' so the zero fallback applies there too.
                    Return CType(Me(Me.dtX802RFSoc.X802_RitProvC1Column),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RitProvC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_RitProvC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RitBonifici() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_RitBonificiColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_RitBonificiColumn) = System.Convert.DBNull
                Else
                    ' Like every setter in this row, this one ends after a single cell write.
                    ' Totals or other columns are not updated, so callers must set them
                    ' separately.
                    Me(Me.dtX802RFSoc.X802_RitBonificiColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
