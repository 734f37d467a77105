' Maps a set of decimal columns of one data row onto typed properties, every one built from the
' same getter and setter pair so that database null and zero stand for each other. Each getter
' reads its cell through the row indexer and a column object taken from the dtX813ECEnti member,
' converts it with CType, and falls back to 0 when that raises InvalidCastException, which is what
' a DBNull cell does. Each setter writes DBNull for a zero argument and the value itself
' otherwise. Option Strict Off leaves CType on an Object to the Visual Basic runtime conversions,
' which also accept numeric strings.
Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X813ECEntiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Round trip: assigning 12.5 stores 12.5 and reads back 12.5, while assigning 0 stores
        ''' DBNull and reads back 0, so through this property a caller cannot tell a stored zero
        ''' from an empty cell.
        ''' </summary>
        Public Property X813_EC15_EccPreg() As Decimal
            Get
                ' The Try covers the conversion; a DBNull cell makes CType throw
                ' InvalidCastException, and the Catch turns that into 0.
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC15_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Returning 0 instead of rethrowing lets callers sum or compare these
                    ' properties without checking the column for null first.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0, 0.00 and -0 all pass this test and are
                ' stored as DBNull.
                If (value = CType(0,Decimal)) Then
                    ' Writing DBNull needs the column to allow nulls; a column with AllowDBNull
                    ' set to false makes the DataRow indexer throw NoNullAllowedException here.
                    Me(Me.dtX813ECEnti.X813_EC15_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    ' Non-zero values go through the DataRow indexer unchanged, so the table's
                    ' column type checks and column change events apply to them as usual.
                    Me(Me.dtX813ECEnti.X813_EC15_EccPregColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-null contract as X813_EC15_EccPreg, on the X813_EC15_DecColumn cell;
        ''' neither setter touches the other's column.
        ''' </summary>
        Public Property X813_EC15_Dec() As Decimal
            Get
                Try 
                    ' A cell holding a string such as "7" still converts, because under Option
                    ' Strict Off CType on an Object uses runtime string parsing; "abc" raises
                    ' InvalidCastException and reads as 0.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC15_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception variable e is never inspected; returning the fallback
                    ' value is the Catch's only effect.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning 0 to a cell that already holds DBNull just writes DBNull again, so the
                ' stored value stays null.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC15_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC15_DecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal property over X813_EC16_EccPregColumn, following the EC15 pattern: a DBNull or
        ''' unconvertible cell reads as 0 instead of raising.
        ''' </summary>
        Public Property X813_EC16_EccPreg() As Decimal
            Get
                Try 
                    ' Only InvalidCastException is caught. Any other failure of the indexer or the
                    ' conversion reaches the caller, such as an OverflowException from a value
                    ' beyond Decimal range, or the exception the indexer raises on a deleted row.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC16_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A negative value fails this test and is stored as it is; only an exact zero is
                ' turned into null.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC16_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC16_EccPregColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Works with X813_EC16_EccPreg as a pair of independent columns; clearing one by assigning
        ''' 0 has no effect on the other.
        ''' </summary>
        Public Property X813_EC16_Dec() As Decimal
            Get
                Try 
                    ' Because the indexer is called without a DataRowVersion argument, it reads
                    ' the default version: the proposed value while an edit is open, the current
                    ' value otherwise.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC16_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Since zero maps to null on write and null maps to zero on read, a value written
                ' here reads back as the same decimal, zero included.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC16_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC16_DecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The EC17 pair repeats the EC15 shape; any change to the null handling has to be repeated
        ''' in every property of the class to keep them consistent.
        ''' </summary>
        Public Property X813_EC17_EccPreg() As Decimal
            Get
                Try 
                    ' Example: a cell containing 3.75 converts straight to 3.75, while an empty
                    ' cell, stored as DBNull, ends in the Catch below.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC17_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Both branches assign through the same indexer, so either one can move an
                ' Unchanged row to Modified.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC17_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC17_EccPregColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of X813_EC17_DecColumn with the same fallbacks: null or unconvertible
        ''' content reads as 0, and a zero assignment writes null.
        ''' </summary>
        Public Property X813_EC17_Dec() As Decimal
            Get
                Try 
                    ' The column object is fetched from the dtX813ECEnti member on every access,
                    ' and the indexer rejects a column that does not belong to this row's table
                    ' with an ArgumentException.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC17_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Example: assigning 0.000 here stores DBNull, and a later read returns plain 0,
                ' so the trailing scale is not kept.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC17_DecColumn) = Global.System.Convert.DBNull
                Else
                    ' The boxed decimal is handed to the DataRow, which converts it to the
                    ' column's data type if they differ and throws when it cannot.
                    Me(Me.dtX813ECEnti.X813_EC17_DecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Opens the EC18 pair, the last EccPreg/Dec pair in the class, under the same read and
        ''' write rules as the pairs above it.
        ''' </summary>
        Public Property X813_EC18_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC18_EccPregColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Catching inside each property means one unconvertible cell yields 0 for that
                    ' property alone, and reading the row's other properties is unaffected.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Because zero is the clearing signal, a literal 0 can never be stored in this
                ' column through the property; that takes a direct indexer write.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC18_EccPregColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC18_EccPregColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of X813_EC18_DecColumn: null or unconvertible content reads as 0, and a
        ''' zero assignment clears the cell.
        ''' </summary>
        Public Property X813_EC18_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC18_DecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Trace: value = 4 fails this test and takes the Else branch, while value = 0
                ' takes this branch and the cell becomes DBNull.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC18_DecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC18_DecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with X813_EC1_ValFis, but each column is cleared on bridator own, so zeroing one
        ''' leaves the other untouched.
        ''' </summary>
        Public Property X813_EC1_ValCiv() As Decimal
            Get
                ' A cell set to DBNull by this setter lands in the Catch on the next read, so
                ' ValCiv reads 0 after being cleared.
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC1_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The comparison is made on the Decimal argument before storage, so it does not
                ' depend on the type the column itself declares.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC1_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC1_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of X813_EC1_ValCiv on X813_EC1_ValFisColumn, with the same null-as-zero read
        ''' and zero-as-null write.
        ''' </summary>
        Public Property X813_EC1_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC1_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Example: value = 1000 skips this branch and stores 1000, while value = 0 stores
                ' DBNull and a later Get returns 0.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC1_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC1_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the EC2 ValCiv/ValFis pair; through EC6 each of these properties reads and writes
        ''' only its own column.
        ''' </summary>
        Public Property X813_EC2_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC2_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC2_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC2_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reads X813_EC2_ValFisColumn and, like the others, reports an empty cell as 0, so a
        ''' caller that must know whether the cell is empty has to check the column directly.
        ''' </summary>
        Public Property X813_EC2_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC2_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC2_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC2_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC3 pair on X813_EC3_ValCivColumn; a null cell and a stored 0 both read back as 0 from
        ''' this property.
        ''' </summary>
        Public Property X813_EC3_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC3_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC3_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC3_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Writes to X813_EC3_ValFisColumn; 0 becomes DBNull here whatever the paired ValCiv setter
        ''' does.
        ''' </summary>
        Public Property X813_EC3_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC3_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC3_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC3_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the EC4 pair; the getter needs no null check of its own because the
        ''' InvalidCastException catch handles the DBNull case.
        ''' </summary>
        Public Property X813_EC4_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC4_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC4_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC4_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same contract on X813_EC4_ValFisColumn: assigning -2.5 stores -2.5, and assigning 0
        ''' stores DBNull.
        ''' </summary>
        Public Property X813_EC4_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC4_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC4_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC4_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC5 pair on X813_EC5_ValCivColumn; like every getter here it reads the row's default
        ''' version, which is the proposed value while BeginEdit is open.
        ''' </summary>
        Public Property X813_EC5_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC5_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC5_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC5_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal over X813_EC5_ValFisColumn; only the exact value 0 clears the cell, so a small
        ''' amount like 0.0001 is stored as given.
        ''' </summary>
        Public Property X813_EC5_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC5_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC5_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC5_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC6 pair, the last of the ValCiv/ValFis group; the two properties keep separate columns
        ''' and share no state besides the row.
        ''' </summary>
        Public Property X813_EC6_ValCiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC6_ValCivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC6_ValCivColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC6_ValCivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes X813_EC6_ValFisColumn with the zero/null mapping; an
        ''' InvalidCastException in the getter is swallowed and becomes 0.
        ''' </summary>
        Public Property X813_EC6_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC6_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC6_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC6_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From EC8 on, each pair combines a Man column with a ValFis column, and both follow the
        ''' same zero/null rules.
        ''' </summary>
        Public Property X813_EC8_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC8_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC8_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC8_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X813_EC8_ValFis uses its own column object from dtX813ECEnti, separate from the ValFis
        ''' columns of EC1 to EC6.
        ''' </summary>
        Public Property X813_EC8_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC8_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC8_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC8_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC9 pair on X813_EC9_ManColumn; a cleared cell reads 0, so totals built from these
        ''' properties count it as zero.
        ''' </summary>
        Public Property X813_EC9_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC9_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC9_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC9_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after X813_EC9_ValFis = 0, reading it returns 0 while the underlying cell is
        ''' DBNull, so a null check on the row sees it as empty.
        ''' </summary>
        Public Property X813_EC9_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC9_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC9_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC9_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the EC10 pair; nothing links the Man and ValFis values, so setting one never
        ''' recalculates the other.
        ''' </summary>
        Public Property X813_EC10_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC10_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC10_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC10_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal over X813_EC10_ValFisColumn, falling back to 0 when the conversion throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property X813_EC10_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC10_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC10_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC10_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC11 pair on X813_EC11_ManColumn; get and set go straight through the indexer with no
        ''' caching, so a change written directly to the cell shows here at once.
        ''' </summary>
        Public Property X813_EC11_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC11_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC11_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC11_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Writes to X813_EC11_ValFisColumn store 0 as DBNull; every other decimal, positive or
        ''' negative, is stored unchanged.
        ''' </summary>
        Public Property X813_EC11_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC11_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC11_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC11_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EC13 pair on X813_EC13_ManColumn, keeping the zero/null contract of the pairs above.
        ''' </summary>
        Public Property X813_EC13_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC13_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC13_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC13_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' If X813_EC13_ValFisColumn holds a numeric string such as "15", this property reads 15
        ''' through the runtime conversion; a non-numeric string reads as 0.
        ''' </summary>
        Public Property X813_EC13_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC13_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC13_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC13_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of X813_EC14_ValFis; each figure is cleared on bridator own.
        ''' </summary>
        Public Property X813_EC14_Man() As Decimal
            Get
                ' On X813_EC14_ManColumn a DBNull cell throws inside this Try, and the getter
                ' returns 0 from the Catch.
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC14_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Example: X813_EC14_Man = 0 sets this column to DBNull, and reading it afterwards
                ' gives 0.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC14_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC14_ManColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ValFis partner of X813_EC14_Man on X813_EC14_ValFisColumn; a read falls back to 0, and
        ''' writing 0 clears the cell.
        ''' </summary>
        Public Property X813_EC14_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813ECEnti.X813_EC14_ValFisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Example: value = 0.50 is not zero and is written as 0.50, while value = 0.00 is
                ' zero and writes DBNull.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC14_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC14_ValFisColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Third EC15 property, alongside X813_EC15_EccPreg and X813_EC15_Dec, on its own
        ''' X813_EC15_ManColumn; clearing any one of the three leaves the other two as they were.
        ''' </summary>
        Public Property X813_EC15_Man() As Decimal
            Get
                Try 
                    ' Same read path as the rest: the indexer, then CType to Decimal, then 0 if
                    ' the cast throws InvalidCastException.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC15_ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero in, DBNull stored, so the row records no value for X813_EC15_Man rather
                ' than an explicit zero.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX813ECEnti.X813_EC15_ManColumn) = Global.System.Convert.DBNull
                Else
                    ' Non-zero values are assigned as they are; for example 250 stores 250 and
                    ' reads back as 250.
                    Me(Me.dtX813ECEnti.X813_EC15_ManColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
