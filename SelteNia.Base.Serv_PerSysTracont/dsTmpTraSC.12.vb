' Exposes the cells of an X802RFSoc row as Decimal properties: one pair, c3 and c4, for each group
' S03 through S19, thirty-four properties in all. Every property reads and writes its cell through
' a DataColumn object taken from dtX802RFSoc, so the lookup does not depend on column name
' strings. Reads and writes share one convention: a database null reads back as 0, and writing 0
' stores DBNull. Callers therefore only ever see Decimal values and cannot tell a stored zero from
' an empty cell. With Option Strict Off, the Object held in each cell is converted to Decimal at
' run time rather than checked at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cell c3 of group S03. Every other property in this row repeats this get and set pattern,
        ''' changing only the column.
        ''' </summary>
        Public Property X802_S03_c3() As Decimal
            Get
                ' The cell is converted without an IsNull check first, so a null cell is handled
                ' by catching the failed conversion.
                Try 
                    ' Me(column) returns Object, and CType converts it at run time. A stored 7.25
                    ' returns 7.25, while DBNull cannot be converted and throws
                    ' InvalidCastException.
                    Return CType(Me(Me.dtX802RFSoc.X802_S03_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Null maps to 0 here. Other exception types, such as the one raised when
                    ' reading a deleted row, are not caught and reach the caller.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' value = 0 compares numerically, so 0, 0.0 and 0.00 all match, while -0.01 does
                ' not and is stored as given.
                If (value = 0) Then
                    ' The column is left null instead of holding 0. Because the getter turns null
                    ' back into 0, a read after setting 0 still returns 0. If the column
                    ' disallowed nulls, this assignment would throw.
                    Me(Me.dtX802RFSoc.X802_S03_c3Column) = Global.System.Convert.DBNull
                Else
                    ' A non-zero value is stored unchanged. Like any DataRow indexer write, it
                    ' raises the table's column change events and marks an unchanged row as
                    ' Modified.
                    Me(Me.dtX802RFSoc.X802_S03_c3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same get and set rules as X802_S03_c3 but on its own column, so writing 0 here clears
        ''' only this cell and leaves c3 as it was.
        ''' </summary>
        Public Property X802_S03_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S03_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Decimal property arrives as value 0, so it also stores
                ' DBNull.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S03_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S03_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S04_c3() As Decimal
            Get
                Try 
                    ' A new row whose cell was never set holds DBNull by default, so this
                    ' conversion throws and the getter returns 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_S04_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Writing 5 and then 0 leaves the current value as DBNull, not 0; a later read
                ' yields 0 through the catch above.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S04_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S04_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S04_c4() As Decimal
            Get
                Try 
                    ' A negative amount such as -3.5 reads back exactly; only DBNull, not sign or
                    ' size, triggers the fallback.
                    Return CType(Me(Me.dtX802RFSoc.X802_S04_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S04_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S04_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S05_c3() As Decimal
            Get
                Try 
                    ' Group S05 follows the same pattern. Summing S05_c3 and S05_c4 over rows
                    ' where both cells are null yields 0 rather than failing.
                    Return CType(Me(Me.dtX802RFSoc.X802_S05_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' This setter never writes 0 as a number, so a 0 read here comes either from a
                ' null cell or from a 0 placed in the row by other means.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S05_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S05_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S05_c4() As Decimal
            Get
                Try 
                    ' When the cell already holds a Decimal, the conversion only unboxes it, so
                    ' value and scale come back unchanged: 1.50 stays 1.50.
                    Return CType(Me(Me.dtX802RFSoc.X802_S05_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The test is exact: 0.0000001 is not zero and is stored as given rather than
                ' cleared.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S05_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S05_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S06_c3() As Decimal
            Get
                Try 
                    ' Group S06: this getter never throws for a null cell, so callers need no
                    ' IsNull check before doing arithmetic with it.
                    Return CType(Me(Me.dtX802RFSoc.X802_S06_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Any non-zero value replaces whatever the cell held, including an earlier DBNull.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S06_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S06_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S06_c4() As Decimal
            Get
                Try 
                    ' Reading does not change the cell. The fallback 0 is returned but never
                    ' written back, so a null cell stays null.
                    Return CType(Me(Me.dtX802RFSoc.X802_S06_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Setting 0 on a cell that already holds DBNull still writes through the indexer,
                ' because the setter does not compare with the current value first.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S06_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S06_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S07_c3() As Decimal
            Get
                Try 
                    ' Group S07's c3 getter and setter use the same dtX802RFSoc column, so a value
                    ' written here is exactly what the getter reads, except that 0 becomes null.
                    Return CType(Me(Me.dtX802RFSoc.X802_S07_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Example: 250 fails the zero test and is stored as 250, while 0 passes it and the
                ' cell is cleared.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S07_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S07_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S07_c4() As Decimal
            Get
                Try 
                    ' A null cell raises InvalidCastException here as expected control flow, not
                    ' as an error; nothing is logged.
                    Return CType(Me(Me.dtX802RFSoc.X802_S07_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S07_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S07_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S08_c3() As Decimal
            Get
                Try 
                    ' Group S08 repeats the pattern. A caller that must know whether the cell is
                    ' truly empty has to check the row's column for DBNull directly, since this
                    ' getter reports 0 either way.
                    Return CType(Me(Me.dtX802RFSoc.X802_S08_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S08_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S08_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S08_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S08_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Clearing group S08's c4 cell: zero becomes DBNull, matching how the getter
                ' treats null.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S08_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S08_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S09_c3() As Decimal
            Get
                Try 
                    ' The fallback is a Decimal zero, so it compares equal to a stored 0 and to
                    ' 0.00.
                    Return CType(Me(Me.dtX802RFSoc.X802_S09_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S09_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S09_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S09_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S09_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Setting 0.5 stores 0.5, but setting 0.5 - 0.5 stores DBNull, since the result is
                ' zero.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S09_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S09_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S10_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S10_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S10_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S10_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S10_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S10_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A value such as 1000000.01 passes the test and is stored in full; the setter
                ' applies no rounding or range check.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S10_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S10_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S11_c3() As Decimal
            Get
                Try 
                    ' Group S11: each null cell contributes 0 to a running total over rows, so
                    ' S11_c3 values of null, 4 and 6 give 10.
                    Return CType(Me(Me.dtX802RFSoc.X802_S11_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S11_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S11_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S11_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S11_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Only a value equal to zero takes this branch, so assigning 0 is how this
                ' property empties its cell.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S11_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S11_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S12_c3() As Decimal
            Get
                Try 
                    ' For S12_c3, a row loaded with null and a row loaded with 0 both read 0, so
                    ' comparisons between rows treat them as equal.
                    Return CType(Me(Me.dtX802RFSoc.X802_S12_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S12_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S12_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S12_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S12_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Writing 0 to S12_c4 turns a loaded 0 into DBNull. A row that held 0 and is
                ' written back through this setter changes from 0 to null.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S12_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S12_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S13_c3() As Decimal
            Get
                Try 
                    ' The getter returns a value type, so it never returns Nothing; the catch
                    ' guarantees a Decimal even for an empty cell.
                    Return CType(Me(Me.dtX802RFSoc.X802_S13_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S13_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S13_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S13_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S13_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S13_c4Column) = Global.System.Convert.DBNull
                Else
                    ' Non-zero S13_c4 values, positive or negative, go straight into the cell; for
                    ' example, -12 is kept as -12.
                    Me(Me.dtX802RFSoc.X802_S13_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S14_c3() As Decimal
            Get
                Try 
                    ' S14_c3 is read by column object rather than by index, so the column's
                    ' position in the table does not affect which cell is read.
                    Return CType(Me(Me.dtX802RFSoc.X802_S14_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S14_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S14_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S14_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S14_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The zero test runs before any write, so 0 never reaches the cell as a number and
                ' always leaves it null.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S14_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S14_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S15_c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S15_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The S15_c3 fallback of 0 is the same value the setter clears on, which keeps
                    ' read and write symmetric: a get after set(0) gives 0.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S15_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S15_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S15_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S15_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S15_c4Column) = Global.System.Convert.DBNull
                Else
                    ' Example for S15_c4: setting 42.75 and then reading returns 42.75, with no
                    ' null handling involved.
                    Me(Me.dtX802RFSoc.X802_S15_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S16_c3() As Decimal
            Get
                Try 
                    ' If both S16 cells of a row are null, both S16 properties show 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_S16_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S16_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S16_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S16_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S16_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' After 0 is assigned to S16_c4, the row's IsNull check for this column reports
                ' true.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S16_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S16_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S17_c3() As Decimal
            Get
                Try 
                    ' A null S17_c3 cell costs one caught exception per read, which is noticeable
                    ' only in tight loops over many rows.
                    Return CType(Me(Me.dtX802RFSoc.X802_S17_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S17_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S17_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S17_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S17_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    ' Convert.DBNull is the same object as DBNull.Value, so this branch stores the
                    ' standard null marker.
                    Me(Me.dtX802RFSoc.X802_S17_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S17_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S18_c3() As Decimal
            Get
                Try 
                    ' The indexer reads the row's current value, so after an edit and before
                    ' changes are accepted, the newly set number is what comes back.
                    Return CType(Me(Me.dtX802RFSoc.X802_S18_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S18_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S18_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S18_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S18_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Setting S18_c4 to 0 during an edit makes DBNull the current value; the row's
                ' original version still holds the earlier value.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S18_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S18_c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S19_c3() As Decimal
            Get
                Try 
                    ' S19_c3 is the last c3 cell exposed, and its read behaves exactly like
                    ' S03_c3, returning 0 for a null cell.
                    Return CType(Me(Me.dtX802RFSoc.X802_S19_c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S19_c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S19_c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_S19_c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802RFSoc.X802_S19_c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Last setter of the row: 0 becomes DBNull and anything else, such as 9.99, is
                ' written as given, the same rule used for every cell from S03 onward.
                If (value = 0) Then
                    Me(Me.dtX802RFSoc.X802_S19_c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S19_c4Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
