Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X806RGEntiRow
        Inherits      System.Data.DataRow
        
        ''' <summary>
        ''' All Decimal properties of this row follow the same rule: empty or unconvertible reads as
        ''' 0, and writing 0 clears the column to DBNull. Worked example: set 125.50, then read,
        ''' gives 125.50; set 0, then read, gives 0, while the column itself holds DBNull.
        ''' </summary>
        Public Property X806_RicArt145() As Decimal
            Get
                ' A 0 already present in the data, for example one loaded from the database, reads
                ' the same as an empty column. Only direct access to the column, such as
                ' DataRow.IsNull, tells the two apart.
                Try 
                    ' An empty column holds DBNull, and casting DBNull to Decimal raises
                    ' InvalidCastException, which the catch below turns into 0. Only that
                    ' exception is handled: reading a deleted row, or a stored Double beyond the
                    ' Decimal range, still throws out of the getter.
                    Return CType(Me(Me.dtX806RGEnti.X806_RicArt145Column),Decimal)
                Catch e As InvalidCastException
                    ' An empty cell reads as 0, so adding several of these amounts over a partly
                    ' filled row skips the blanks instead of failing.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale and sign, so 0.00 and negative zero also count as
                ' zero and clear the column. Worked example: assigning 0.00 stores DBNull, and the
                ' getter then returns plain 0, so the two decimal places are not kept.
                If value = 0 Then
                    ' Zero is never written as a number. A row whose amount is zero therefore
                    ' looks the same as one that was never filled, and any code that tests this
                    ' column for DBNull sees zero as missing. The column must accept DBNull,
                    ' otherwise this assignment throws NoNullAllowedException.
                    Me(Me.dtX806RGEnti.X806_RicArt145Column) = System.Convert.DBNull
                Else
                    ' Both branches write to the row, so clearing an amount by assigning 0 raises
                    ' the table's column-change events just as a non-zero amount does.
                    Me(Me.dtX806RGEnti.X806_RicArt145Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as X806_RicArt145, for a different column. The column object is fetched
        ''' through dtX806RGEnti on every access. That is the table reference the constructor took
        ''' from MyBase.Table, so each read and write goes to the table this row belongs to.
        ''' </summary>
        Public Property X806_RicAltro() As Decimal
            Get
                Try 
                    ' Under Option Strict Off this CType from Object uses the Visual Basic runtime
                    ' conversion. A Decimal cell is simply unboxed, while a cell holding
                    ' non-numeric text also raises InvalidCastException and so reads as 0, like a
                    ' blank.
                    Return CType(Me(Me.dtX806RGEnti.X806_RicAltroColumn),Decimal)
                Catch e As InvalidCastException
                    ' Nothing is written back here, so reading a blank leaves the column DBNull
                    ' and does not change the row's state.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Set has no parameter list, so value is the implicit Decimal parameter, and the
                ' Integer literal 0 widens to Decimal for the test. Worked example: 0.001 is
                ' stored, while 0 and 0.000 both clear the column.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_RicAltroColumn) = System.Convert.DBNull
                Else
                    ' No rounding or range check happens before the write, so 1234.5678 reaches
                    ' the row as given and any limit is left to the column.
                    Me(Me.dtX806RGEnti.X806_RicAltroColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Negative amounts pass the zero test and are kept. Worked example: setting -250 stores
        ''' -250 and the getter returns -250; only an exact zero becomes DBNull.
        ''' </summary>
        Public Property X806_PlusvRamoAz_c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PlusvRamoAz_c1Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    ' On a deleted row this write throws DeletedRowInaccessibleException, like the
                    ' one in the Else branch, so clearing is refused there just as a new amount
                    ' is.
                    Me(Me.dtX806RGEnti.X806_PlusvRamoAz_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PlusvRamoAz_c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The indexer reads the row's default version, so between BeginEdit and EndEdit the getter
        ''' returns the proposed value. Worked example: after BeginEdit and setting 40, a read
        ''' returns 40 before EndEdit runs.
        ''' </summary>
        Public Property X806_IncrLavInterni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_IncrLavInterniColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    ' Inside an edit this DBNull goes only into the proposed version, and
                    ' CancelEdit brings back whatever the column held before, whether a number or
                    ' DBNull.
                    Me(Me.dtX806RGEnti.X806_IncrLavInterniColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_IncrLavInterniColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each amount property reads and writes only its own column, so the setters can run in any
        ''' order and a row can be filled one field at a time.
        ''' </summary>
        Public Property X806_UtPerdLeaseBack() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_UtPerdLeaseBackColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_UtPerdLeaseBackColumn) = System.Convert.DBNull
                Else
                    ' The setter keeps no cached copy and never compares with what the row already
                    ' holds, so assigning the same amount twice just writes it twice.
                    Me(Me.dtX806RGEnti.X806_UtPerdLeaseBackColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the cell on every call. A value put in through the column indexer
        ''' directly, including an explicit 0 that this setter would never store, is therefore
        ''' returned as it is.
        ''' </summary>
        Public Property X806_PlusvPartImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PlusvPartImpColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_PlusvPartImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PlusvPartImpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' On an Unchanged row, setting 50 where DBNull was, or 0 where 50 was, moves the row to
        ''' Modified, so it appears in GetChanges.
        ''' </summary>
        Public Property X806_AltriCompPos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_AltriCompPosColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    ' RejectChanges restores the original version, so a 0 assigned by mistake can
                    ' be undone before AcceptChanges even though the amount was replaced by
                    ' DBNull.
                    Me(Me.dtX806RGEnti.X806_AltriCompPosColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_AltriCompPosColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only the default version is read here. For a row that has an original version, the value
        ''' held before the last AcceptChanges is reachable through the column indexer with
        ''' DataRowVersion.Original, not through this property.
        ''' </summary>
        Public Property X806_VarAumVal01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal01Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal01Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example at the Decimal extremes: the smallest positive Decimal,
        ''' 0.0000000000000000000000000001, is not zero and is stored, as is Decimal.MaxValue. Only
        ''' an exact zero is cleared.
        ''' </summary>
        Public Property X806_VarAumVal04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal04Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal04Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write rule as the other amounts. The name brings no special handling, and
        ''' values set here are stored and cleared exactly like X806_RicAltro.
        ''' </summary>
        Public Property X806_Filler09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler09Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler09Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler09Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' For a row in the Added state the setter changes only the cell. Clearing with 0 leaves
        ''' the row Added, so it still counts as a new row.
        ''' </summary>
        Public Property X806_VarAumVal06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal06Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal06Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter never returns DBNull or Nothing, so the result can go straight into Decimal
        ''' arithmetic. For example, multiplying by 0.22 gives 44.00 when the cell holds 200, and 0
        ''' when it is blank.
        ''' </summary>
        Public Property X806_RecRetiImprese() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_RecRetiImpreseColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_RecRetiImpreseColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_RecRetiImpreseColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only Boolean property of this row. It follows the same rule as the amounts, with
        ''' False taking the place of 0.
        ''' </summary>
        Public Property X806_TraPlusv() As Boolean
            Get
                ' Under Option Strict Off a numeric cell converts here as well. By Visual Basic
                ' rules any non-zero number reads as True and 0 reads as False.
                Try 
                    ' DBNull cannot be cast to Boolean, and the resulting InvalidCastException is
                    ' mapped to False below. The same DeletedRowInaccessibleException and
                    ' NullReferenceException cases as for the amounts are not caught.
                    Return CType(Me(Me.dtX806RGEnti.X806_TraPlusvColumn),Boolean)
                Catch e As InvalidCastException
                    ' Callers always get True or False from this property and never DBNull.
                    Return False
                End Try
            End Get
            Set
                ' False is stored as DBNull rather than as False, so this setter never leaves an
                ' explicit False in the column. Reading it back still yields False, which makes
                ' "not set" and "no" the same answer for every caller of this property.
                If value = False Then
                    ' True is the only value this setter ever stores in the column.
                    Me(Me.dtX806RGEnti.X806_TraPlusvColumn) = System.Convert.DBNull
                Else
                    ' The setter reads nothing before writing, so assigning True to a row that
                    ' already holds True just writes True again.
                    Me(Me.dtX806RGEnti.X806_TraPlusvColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A stored amount comes back with the scale it was written with, because no rounding
        ''' happens in either direction. For example, 10.50 reads back as 10.50, not 10.5.
        ''' </summary>
        Public Property X806_PlusvResidenzaEstero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_PlusvResidenzaEsteroColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_PlusvResidenzaEsteroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_PlusvResidenzaEsteroColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example for small amounts: 0.01 is stored and reads back as 0.01, while 0.00
        ''' clears the column. Any rounding done before calling this setter therefore decides
        ''' whether the cell ends up blank.
        ''' </summary>
        Public Property X806_VarAumVal12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal12Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal12Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reading does not start an edit or raise any column event. Only the setter touches the
        ''' row's change tracking.
        ''' </summary>
        Public Property X806_VarAumVal13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal13Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal13Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal13Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: setting 15 and then 0 leaves the column DBNull, while setting 0 and then
        ''' 15 leaves 15. Only the last assignment counts.
        ''' </summary>
        Public Property X806_VarAumVal15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal15Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal15Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal15Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as the other amounts. This column behaves like X806_Filler09: zero is stored
        ''' as DBNull and a blank reads as 0.
        ''' </summary>
        Public Property X806_Filler18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler18Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler18Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler18Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only InvalidCastException is caught, so a loop that reads this property over every row
        ''' of the table stops at the first deleted row. Such a loop has to skip rows whose RowState
        ''' is Deleted.
        ''' </summary>
        Public Property X806_VarAumVal20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal20Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal20Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal20Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Large amounts pass the zero test unchanged. For example, 1000000000.99 is stored as
        ''' given and the getter returns it as it was written.
        ''' </summary>
        Public Property X806_VarAumVal21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_VarAumVal21Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_VarAumVal21Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_VarAumVal21Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property and the two EsistIniziali properties after it are separate columns with
        ''' the same rule, and setting one never changes the other two.
        ''' </summary>
        Public Property X806_EsistInizialiArt92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_EsistInizialiArt92Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero here means an exact Decimal zero. A tiny leftover such as 0.0000001 from
                ' earlier arithmetic is stored as a real amount, not cleared.
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt92Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt92Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: 500 here and a blank X806_EsistInizialiArt92 read as 500 and 0, so the
        ''' pair adds up to 500 without any null check.
        ''' </summary>
        Public Property X806_EsistInizialiArt93() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_EsistInizialiArt93Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt93Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt93Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Writing changes only the row in memory. Nothing in this setter sends the amount anywhere
        ''' else.
        ''' </summary>
        Public Property X806_EsistInizialiArt94() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_EsistInizialiArt94Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt94Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_EsistInizialiArt94Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other amounts. This column is read and written through its own
        ''' X806_Filler03Column and shares nothing with X806_Filler04.
        ''' </summary>
        Public Property X806_Filler03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler03Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler03Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A blank reads as 0 and writing 0 makes the cell blank. Reading this property and writing
        ''' the result back therefore never changes the column's null state.
        ''' </summary>
        Public Property X806_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler04Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler04Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example of a copy between rows: assigning this property from the same property of
        ''' another row copies 42 as 42 and a blank as a blank. The blank reads as 0, and 0 is then
        ''' stored as DBNull.
        ''' </summary>
        Public Property X806_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler01Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler01Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter's fallback and the setter's zero test together mean that, whenever this
        ''' column is written through this property, it holds either DBNull or a non-zero amount.
        ''' </summary>
        Public Property X806_Filler05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_Filler05Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_Filler05Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From here on the amounts follow the same read and write rule. A caller that needs to
        ''' know whether a value was ever entered has to inspect the column rather than this
        ''' property.
        ''' </summary>
        Public Property X806_CostiMatPrime() As Decimal
            Get
                ' Same read rule as the amounts above, applied to X806_CostiMatPrimeColumn.
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiMatPrimeColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CostiMatPrimeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiMatPrimeColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: 2500.40 set here reads back as 2500.40. Setting -2500.40 afterwards
        ''' replaces it, because only an exact zero counts as clearing.
        ''' </summary>
        Public Property X806_CostiAggFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiAggFissoColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CostiAggFissoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiAggFissoColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This setter also writes on a detached row, since it only needs the column of the table
        ''' the row was created from.
        ''' </summary>
        Public Property X806_CostiAggDistr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiAggDistrColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CostiAggDistrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiAggDistrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each call reads the cell again and converts it, with nothing cached between calls.
        ''' </summary>
        Public Property X806_CostiDistr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CostiDistrColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CostiDistrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CostiDistrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: 60 in X806_CompNoAff and a blank X806_CompNoAffNoAmm read as 60 and 0.
        ''' The two columns are separate, and setting one never touches the other.
        ''' </summary>
        Public Property X806_CompNoAff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CompNoAffColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CompNoAffColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CompNoAffColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A blank and a zero both come back as 0, so ordering rows by this property places blanks
        ''' between negative and positive amounts. For example, -5, a blank and 10 sort as -5, 0,
        ''' 10.
        ''' </summary>
        Public Property X806_CompNoAffNoAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_CompNoAffNoAmmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_CompNoAffNoAmmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_CompNoAffNoAmmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last amount of the row. As with every amount before it, a non-zero value such as 0.5 or
        ''' -0.5 is stored, and an exact zero leaves the column DBNull.
        ''' </summary>
        Public Property X806_FondiPrev() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX806RGEnti.X806_FondiPrevColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX806RGEnti.X806_FondiPrevColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806RGEnti.X806_FondiPrevColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
