' Gives typed Decimal access to the columns of one DataRow subclass nested in a partial typed
' DataSet; every property reads and writes one column object taken from dtX802RFSoc. All the
' properties share one two-way mapping: a read turns a DBNull or otherwise unconvertible cell into
' 0 by catching InvalidCastException, and a write turns 0 into DBNull. Zero and empty are
' therefore a single state as seen through these properties. Each access goes straight through the
' DataRow indexer, so normal row versioning, change events and column constraints apply to every
' write. No property depends on another, so calls may come in any order.
Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802RFSocRow
        Inherits Global.System.Data.DataRow

        Public Property X802_C08C1094 As Decimal
            Get
                Try
                    ' CType converts the boxed cell value to Decimal. A cell holding DBNull cannot
                    ' convert and throws InvalidCastException. That is the only exception absorbed
                    ' here, so other failures, such as reading a deleted row, still reach the
                    ' caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_C08C1094Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Nothing in a Decimal context is the type's default, 0D. A null cell
                    ' therefore reads as 0, and a caller cannot tell it from a stored zero without
                    ' testing the cell itself.
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so 0, 0.00 and negative zero all take this
                ' branch. Every other value, negatives included, goes to the Else branch and is
                ' stored unchanged.
                If value = 0 Then
                    ' Round trip: set 0, the cell becomes DBNull, the getter catches the failed
                    ' cast, and the read returns 0. If the column is declared not to allow nulls,
                    ' this assignment throws ADO.NET's null-constraint exception instead.
                    Me(Me.dtX802RFSoc.X802_C08C1094Column) = Global.System.Convert.DBNull
                Else
                    ' The Decimal is boxed into the cell. The column's own data type and
                    ' constraints are applied to it at this point, not in the getter.
                    Me(Me.dtX802RFSoc.X802_C08C1094Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' X802_C9AttAgri_ENC uses the same mapping. Setting 250.75 stores and reads back 250.75,
        ''' while setting 0 leaves the cell DBNull.
        ''' </summary>
        Public Property X802_C9AttAgri_ENC As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_C9AttAgri_ENCColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_C9AttAgri_ENCColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_C9AttAgri_ENCColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A row loaded with NULL in X802_BILANCI_Ric85 reads 0 here. Writing that 0 back keeps the
        ''' cell DBNull, so copying this property between rows preserves nulls.
        ''' </summary>
        Public Property X802_BILANCI_Ric85 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_BILANCI_Ric85Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_BILANCI_Ric85Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_BILANCI_Ric85Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' If the X802_ImuVersata cell holds a real stored 0, reading it gives 0, but writing that
        ''' same 0 back replaces it with DBNull. The cell's content changes even though the property
        ''' value looks the same.
        ''' </summary>
        Public Property X802_ImuVersata As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_ImuVersataColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_ImuVersataColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ImuVersataColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Negative amounts pass straight through: setting -40 on X802_DedForfAut stores -40 and
        ''' reads back -40, because only exact zero is diverted.
        ''' </summary>
        Public Property X802_DedForfAut As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedForfAutColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedForfAutColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedForfAutColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Because the Catch swallows every cast failure, a cell holding something that cannot
        ''' become a Decimal reads as 0 here, the same as a null cell, rather than raising an error.
        ''' </summary>
        Public Property X802_DedAutoRegione As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_DedAutoRegioneColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_DedAutoRegioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_DedAutoRegioneColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The row is indexed by a DataColumn object rather than by name. That column must belong
        ''' to this row's table, otherwise the indexer throws.
        ''' </summary>
        Public Property X802_VarDivSucc99 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDivSucc99Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDivSucc99Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDivSucc99Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Summing several of these properties treats each null as 0 with no checks. For example, a
        ''' null X802_ImpIndirEsPrec plus 30 in X802_CostiEsPrec gives 30.
        ''' </summary>
        Public Property X802_ImpIndirEsPrec As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_ImpIndirEsPrecColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_ImpIndirEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_ImpIndirEsPrecColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' To learn whether X802_CostiEsPrec is really empty, call IsNull on the row for this
        ''' column; the property returns 0 in both cases.
        ''' </summary>
        Public Property X802_CostiEsPrec As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_CostiEsPrecColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_CostiEsPrecColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_CostiEsPrecColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each assignment raises the table's ColumnChanging and ColumnChanged events. A handler
        ''' that throws during ColumnChanging stops the write before the value is kept.
        ''' </summary>
        Public Property X802_QuoLeaseBk_04 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_QuoLeaseBk_04Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_QuoLeaseBk_04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_QuoLeaseBk_04Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' During an edit begun with BeginEdit, the indexer reads and writes the proposed version.
        ''' A value set here is kept by EndEdit and dropped by CancelEdit.
        ''' </summary>
        Public Property X802_VarDimVal01 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal01Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal01Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal02 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal02Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Nothing converts to 0 for a Decimal parameter, so assigning Nothing to
                ' X802_VarDimVal02 also takes this branch and clears the cell.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal02Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal04 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal04Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal04Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal arithmetic is exact here, so a computed 0.1 + 0.2 - 0.3 equals 0 and is stored
        ''' as DBNull. A tiny value such as 0.0000001 is nonzero and is stored as given.
        ''' </summary>
        Public Property X802_VarDimVal05 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal05Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal05Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal11 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal11Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The DBNull written here becomes the original value after AcceptChanges.
                ' RejectChanges before that restores whatever the cell held, because both calls
                ' work on row versions, not on this property.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal11Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal14 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal14Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal14Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' On a freshly created row whose column has no default value, X802_VarDimVal15 reads 0
        ''' even though it was never set, because the cell starts as DBNull.
        ''' </summary>
        Public Property X802_VarDimVal15 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal15Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal16 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal16Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Setting 15 and then 0 leaves the X802_VarDimVal16 cell DBNull, neither 15 nor a
                ' stored zero.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal16Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal16Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal17 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal17Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal17Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal17Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Reading never writes: the getter leaves a null cell null. Only a call to the setter with
        ''' 0 turns a cell into DBNull.
        ''' </summary>
        Public Property X802_VarDimVal18 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal18Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal18Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal18Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal19 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal19Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column carries a nonzero DefaultValue, a new row reads that default here
                ' until it is set. Writing 0 then stores DBNull rather than restoring the default.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal19Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal19Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal20 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal20Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal20Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A DataView sorts DBNull cells before all numbers, and a filter expression comparing this
        ''' column to 0 does not match them. In ascending order, a value set to 0 here sorts ahead
        ''' of -5.
        ''' </summary>
        Public Property X802_VarDimVal21 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal21Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal21Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal21Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal22 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal22Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal22Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A table Compute such as Sum over this column skips DBNull cells, which agrees with the 0
        ''' reported here. Count over the column, however, leaves out the rows that were set to 0.
        ''' </summary>
        Public Property X802_Filler19 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler19Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler19Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler19Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal24 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal24Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Avg ignores DBNull, so zeros written here drop out of an average. Rows set to
                ' 10, 0 and 20 average 15, not 10.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal24Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal25 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal25Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' When the DataSet writes XML, DBNull cells are omitted, so a zero set on
                ' X802_VarDimVal25 is absent from the row's element rather than written as 0.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal25Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal25Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal26 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal26Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal26Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Rows merged in from another DataSet keep their own 0 or DBNull cells unchanged. The
        ''' zero-to-null rule applies only to writes made through these setters.
        ''' </summary>
        Public Property X802_VarDimVal30 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal30Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal30Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal30Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal31 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal31Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The boxed Decimal keeps its scale, so 5.10 stored here reads back as 5.10 with
                ' its trailing zero intact.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal31Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal31Column) = value
                End If
            End Set
        End Property
        Public Property X802_VarDimVal32 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal32Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal32Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal32Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Comparing two rows through these properties treats a null in one and a stored zero in
        ''' the other as equal, since both read as 0.
        ''' </summary>
        Public Property X802_VarDimVal34 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal34Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal34Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal34Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Rounding before assignment decides the branch. Math.Round(0.004D, 2) gives 0 and clears
        ''' the cell, while 0.004 assigned unrounded is stored.
        ''' </summary>
        Public Property X802_VarDimVal37 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarDimVal37Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarDimVal37Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarDimVal37Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Code that reads X802_Filler23 through the untyped indexer sees DBNull where this
        ''' property returns 0, so comparing results from the two paths needs care.
        ''' </summary>
        Public Property X802_Filler23 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_Filler23Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_Filler23Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_Filler23Column) = value
                End If
            End Set
        End Property
    End Class

End Class
