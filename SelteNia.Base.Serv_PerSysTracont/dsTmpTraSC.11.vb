Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

#Region "802 Modello 770/RF"
    Partial Public Class X802RFSocRow
        Inherits DataRow

#Region "Campi"

        ''' <summary>
        ''' Amount fields treat zero and empty as the same value. A cell holds either DBNull or a
        ''' nonzero Decimal, never a stored 0, so anything checking these columns for null sees a
        ''' zero amount as missing.
        ''' </summary>
        Public Property X802_S20_c2() As Decimal
            Get
                ' An empty cell becomes Decimal.Zero because CType raises InvalidCastException on
                ' DBNull. Only that exception is caught. Anything else the row indexer raises,
                ' such as reading a deleted row, reaches the caller.
                Try
                    ' CType on an Object goes through the Visual Basic runtime conversions, so a
                    ' cell holding another numeric type or a numeric string is converted rather
                    ' than rejected. For example, a stored Double 12.5 reads back as 12.5D.
                    Return CType(Me(Me.dtX802RFSoc.X802_S20_c2Column), Decimal)
                Catch e As InvalidCastException
                    ' Callers cannot tell an empty cell from one whose content fails the cast;
                    ' both read as zero.
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Decimal equality ignores scale and sign of zero, so 0.00 and negative zero also
                ' take this branch. For example, writing 0.00 stores DBNull and reads back as 0,
                ' not 0.00.
                If Value = 0 Then
                    ' Storing DBNull rather than 0 keeps the zero-as-empty rule on the write side.
                    ' An amount cleared to zero ends up identical to one that was never filled.
                    Me(Me.dtX802RFSoc.X802_S20_c2Column) = Convert.DBNull
                Else
                    ' Negative amounts are stored as well; only a value equal to zero is turned
                    ' into empty.
                    Me(Me.dtX802RFSoc.X802_S20_c2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A freshly created row reads zero here, as it does for every amount, because bridator cells
        ''' start as DBNull unless the column carries a default value.
        ''' </summary>
        Public Property X802_S21_c1() As Decimal
            Get
                ' Only the conversion is guarded, and only against InvalidCastException. A cell
                ' holding a Double beyond the Decimal range, such as 1E+30, raises
                ' OverflowException instead, and that reaches the caller rather than reading as
                ' zero.
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c1Column), Decimal)
                Catch e As InvalidCastException
                    ' Returning zero lets callers add amounts straight from the properties without
                    ' testing for DBNull first: 100 plus an empty S21_c1 gives 100.
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The test is an exact comparison with no rounding. A tiny amount such as 0.001 is
                ' kept as a stored value, while only an exact zero empties the cell.
                If Value = 0 Then
                    ' Writing DBNull needs the column to accept nulls. A column with AllowDBNull
                    ' set to False would raise NoNullAllowedException at this assignment instead
                    ' of storing anything.
                    Me(Me.dtX802RFSoc.X802_S21_c1Column) = Convert.DBNull
                Else
                    ' When the row belongs to a table, this write raises the table's
                    ' ColumnChanging and ColumnChanged events, so handlers of those events see
                    ' each nonzero amount before it is kept.
                    Me(Me.dtX802RFSoc.X802_S21_c1Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' DataTable aggregate expressions skip DBNull. Sum over this column therefore matches
        ''' adding the property values, while Count counts only the nonzero amounts: rows holding 5,
        ''' 0 and 7 give Sum 12 and Count 2.
        ''' </summary>
        Public Property X802_S21_c2() As Decimal
            Get
                Try
                    ' The column is passed as a DataColumn object taken from the table accessor,
                    ' so the read does not depend on matching a column name string.
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Select or RowFilter expression such as X802_S21_c2 = 0 does not match the
                ' emptied cells, because a comparison with DBNull is not true. IsNull(X802_S21_c2,
                ' 0) = 0 finds them.
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S21_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S21_c2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A DataView sorted ascending on this column puts empty cells before every value. Amounts
        ''' of -5, 0 and 3 therefore sort as 0, -5, 3, because the zero is stored as DBNull.
        ''' </summary>
        Public Property X802_S21_c5() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c5Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' When a data adapter saves the row, the DBNull written below goes out as a
                ' database NULL, so a zero S21_c5 reaches the database as NULL, not 0.
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S21_c5Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S21_c5Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S21_c6() As Decimal
            Get
                ' The getter reads the version the DataRow indexer returns by default. While an
                ' edit opened with BeginEdit is pending, that is the proposed value, so an amount
                ' written but not yet ended is already visible here.
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S21_c6Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' The setter has no Try, so anything the indexer raises on write reaches the
                    ' caller. Examples are a row whose RowState is Deleted or a read-only column.
                    Me(Me.dtX802RFSoc.X802_S21_c6Column) = Convert.DBNull
                Else
                    ' Every nonzero value takes this branch. A sign change such as 4 to -4 is
                    ' therefore stored and raises the same change events as any other edit.
                    Me(Me.dtX802RFSoc.X802_S21_c6Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' DataSet.WriteXml leaves out elements for DBNull cells, so a zero S22_c1 produces no
        ''' element. Reading that XML back leaves the cell empty, which again reads as zero.
        ''' </summary>
        Public Property X802_S22_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S22_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S22_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S22_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S22_c2() As Decimal
            Get
                Try
                    ' When the column stores Decimal values, a nonzero amount keeps its scale, so
                    ' 1.50 reads back as 1.50 rather than 1.5.
                    Return CType(Me(Me.dtX802RFSoc.X802_S22_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' On a row that was Unchanged before this write, the DBNull is only the
                    ' current version until AcceptChanges. RejectChanges before then brings back
                    ' the earlier amount.
                    Me(Me.dtX802RFSoc.X802_S22_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S22_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S23_c1() As Decimal
            Get
                Try
                    ' Reads do not touch row state, so calling any getter here on an Unchanged row
                    ' leaves it Unchanged and adds nothing to GetChanges.
                    Return CType(Me(Me.dtX802RFSoc.X802_S23_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S23_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S23_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S23_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S23_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' A ColumnChanging handler sees DBNull as the proposed value for a zero write,
                    ' not 0. Validation there has to treat DBNull as a zero amount.
                    Me(Me.dtX802RFSoc.X802_S23_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S23_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S24_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S24_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' Clearing through this property and assigning DBNull to the column directly
                    ' end in the same stored state. Either path reads back as zero.
                    Me(Me.dtX802RFSoc.X802_S24_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S24_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S24_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S24_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S24_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S24_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S25_c1() As Decimal
            Get
                Try
                    ' A cell holding an Integer such as 250 converts cleanly here to 250D. Integer
                    ' and Decimal cells read the same through this getter.
                    Return CType(Me(Me.dtX802RFSoc.X802_S25_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' Convert.DBNull is the same object as DBNull.Value, so code that tests cells
                    ' with IsDBNull or Is DBNull.Value sees this write as empty.
                    Me(Me.dtX802RFSoc.X802_S25_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S25_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S25_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S25_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S25_c2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Flags share the amounts' rule: False and empty are one value. The cell holds either
        ''' DBNull or True, never a stored False, so a flag that was set and then cleared looks the
        ''' same as one that was never set.
        ''' </summary>
        Public Property X802_IAS_PerNatura() As Boolean
            Get
                ' CType to Boolean also accepts numbers and the strings True and False. A cell
                ' holding 1 reads True and one holding 0 reads False, while text such as "yes"
                ' raises InvalidCastException and reads False.
                Try
                    ' An empty flag cell reaches False through the caught InvalidCastException,
                    ' just as an empty amount reaches zero.
                    Return CType(Me(Me.dtX802RFSoc.X802_IAS_PerNaturaColumn), Boolean)
                Catch e As InvalidCastException
                    ' A flag has no third state: unknown and No both come back False.
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Writing False clears the cell to DBNull; only True is kept as a stored value.
                If Not Value Then
                    ' A filter such as X802_IAS_PerNatura = False skips the cleared rows, because
                    ' they hold DBNull. IsNull(X802_IAS_PerNatura, False) = False matches them.
                    Me(Me.dtX802RFSoc.X802_IAS_PerNaturaColumn) = Convert.DBNull
                Else
                    ' Value is True on this branch, so the cell gets the Boolean True and later
                    ' reads return it without reaching the Catch.
                    Me(Me.dtX802RFSoc.X802_IAS_PerNaturaColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amounts from here on follow the same storage as X802_S20_c2. A row whose amounts are all
        ''' zero holds only DBNull in these columns.
        ''' </summary>
        Public Property X802_S26_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S26_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S26_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S26_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S27_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S27_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S27_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S27_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S28_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S28_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S28_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S28_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S29_c1() As Decimal
            Get
                Try
                    ' Copying the row with ItemArray or ImportRow carries the DBNull along, so the
                    ' copy also reads zero for this amount.
                    Return CType(Me(Me.dtX802RFSoc.X802_S29_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S29_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S29_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S30_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S30_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S30_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S30_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S31_c1() As Decimal
            Get
                Try
                    ' A cleared cell and an untouched cell both read zero here. Whether S31_c1 was
                    ' changed can only be seen by comparing the row's original and current
                    ' versions.
                    Return CType(Me(Me.dtX802RFSoc.X802_S31_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S31_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S31_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S32_c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S32_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S32_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S32_c1Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S33_c1() As Decimal
            Get
                Try
                    ' Each call rereads the cell with nothing cached. A value changed through the
                    ' indexer or by a Merge is seen on the very next read.
                    Return CType(Me(Me.dtX802RFSoc.X802_S33_c1Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S33_c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S33_c1Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same storage rule as X802_IAS_PerNatura. Setting one flag never touches the other, and
        ''' nothing here keeps them exclusive, so both can read True at once.
        ''' </summary>
        Public Property X802_IAS_PerDestinazione() As Boolean
            Get
                Try
                    ' Both flags read False on a new row, so a row starts with neither flag set
                    ' until one of the setters is called with True.
                    Return CType(Me(Me.dtX802RFSoc.X802_IAS_PerDestinazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Clearing this flag empties bridator cell; X802_IAS_PerNatura keeps whatever it held.
                If Not Value Then
                    Me(Me.dtX802RFSoc.X802_IAS_PerDestinazioneColumn) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_IAS_PerDestinazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X802_S26_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S26_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S26_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S26_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S27_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S27_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S27_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S27_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S29_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S29_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S29_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S29_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S30_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S30_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S30_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S30_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S31_c2() As Decimal
            Get
                Try
                    ' Decimal equality ignores scale, so two amounts read here as 2.0 and 2.00
                    ' compare equal with =, even though the stored values print differently.
                    Return CType(Me(Me.dtX802RFSoc.X802_S31_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S31_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S31_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S32_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S32_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S32_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S32_c2Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S34_c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S34_c2Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S34_c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S34_c2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' No property here writes any column but bridator own, so setting one amount leaves every other
        ''' field of the row as it was.
        ''' </summary>
        Public Property X802_S01_c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S01_c3Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S01_c3Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S01_c3Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writing zero over a stored amount replaces it with DBNull, so the earlier value is no
        ''' longer readable through this property.
        ''' </summary>
        Public Property X802_S01_c4() As Decimal
            Get
                Try
                    ' Each read of an empty cell goes through a thrown and caught
                    ' InvalidCastException before returning zero. A nonzero cell returns directly
                    ' from the conversion.
                    Return CType(Me(Me.dtX802RFSoc.X802_S01_c4Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' The assignment runs even when the cell is already empty, so writing zero
                    ' twice still raises ColumnChanging and ColumnChanged both times, while the
                    ' stored value stays DBNull.
                    Me(Me.dtX802RFSoc.X802_S01_c4Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S01_c4Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S02_c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S02_c3Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S02_c3Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_S02_c3Column) = Value
                End If
            End Set
        End Property

        Public Property X802_S02_c4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_S02_c4Column), Decimal)
                Catch e As InvalidCastException
                    Return Decimal.Zero
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX802RFSoc.X802_S02_c4Column) = Convert.DBNull
                Else
                    ' Nothing is rounded or range-checked before this store, so a negative amount
                    ' such as -12.30 is written to the cell exactly as given.
                    Me(Me.dtX802RFSoc.X802_S02_c4Column) = Value
                End If
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
