Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X802RFSocRow
        Inherits DataRow

        ''' <summary>
        ''' Money amounts on this row follow one rule: reading a missing value gives 0, and writing
        ''' 0 stores DBNull. For example, writing 12.50 stores and reads back 12.50, while writing 0
        ''' stores DBNull and reads back 0. The same rule applies to every VarAumVal property below.
        ''' </summary>
        Public Property X802_VarAumVal01() As Decimal
            Get
                ' Only InvalidCastException is turned into 0. Reading any amount on a row that has
                ' been deleted makes the DataRow indexer throw DeletedRowInaccessibleException,
                ' which this Try does not catch, so the caller gets that exception instead of 0.
                Try
                    ' CType from Object throws InvalidCastException for DBNull, and any stored
                    ' value that CType cannot turn into a Decimal is caught the same way. Both
                    ' read as 0, so a caller cannot tell a missing amount from a real zero or from
                    ' an unconvertible value. Any other exception is not caught and reaches the
                    ' caller.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal01Column), [Decimal])
                Catch e As InvalidCastException
                    ' New Decimal() is 0 with no decimal places.
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' The test is numeric, so 0.00 and a negative zero both count as zero and are
                ' stored as DBNull. Writing 0.00 and reading it back gives 0, not 0.00: the scale
                ' is lost because nothing but DBNull was kept.
                If value = 0 Then
                    ' This keeps the invariant that the column holds either DBNull or a non-zero
                    ' amount. Code that reads the column directly, such as a Compute or Select
                    ' expression on the DataTable, sees null rather than 0 for these rows.
                    ' Aggregates like Sum skip them and Count leaves them out, so a count can be
                    ' lower than the number of rows whose property reads 0.
                    Me(Me.dtX802RFSoc.X802_VarAumVal01Column) = Convert.DBNull
                Else
                    ' A non-zero amount is stored as given, with bridator sign and scale. Writing -3.20
                    ' reads back as -3.20.
                    Me(Me.dtX802RFSoc.X802_VarAumVal01Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero-as-DBNull rule as X802_VarAumVal01. A value written through this property is
        ''' seen elsewhere as null whenever it is zero.
        ''' </summary>
        Public Property X802_VarAumVal03() As Decimal
            Get
                Try
                    ' The value is looked up through the column object held by dtX802RFSoc, not by
                    ' column name, so changing the column's ColumnName does not affect this read.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal03Column), [Decimal])
                Catch e As InvalidCastException
                    ' Returning 0 here means a round trip through this property turns an
                    ' unconvertible stored value into DBNull. Reading gives 0, and writing that 0
                    ' back takes the DBNull branch of the setter.
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' No rounding happens before the test, so only an exact zero takes this branch. A
                ' tiny amount such as 0.0000001 is not equal to 0, so it is stored as given.
                If value = 0 Then
                    ' If the column's AllowDBNull is False, this assignment throws
                    ' NoNullAllowedException, so writing 0 only works on a column that allows
                    ' null.
                    Me(Me.dtX802RFSoc.X802_VarAumVal03Column) = Convert.DBNull
                Else
                    ' Outside an edit begun with BeginEdit, assigning through the row indexer
                    ' raises the table's ColumnChanging and ColumnChanged events and moves an
                    ' Unchanged row to Modified. The DBNull branch does the same.
                    Me(Me.dtX802RFSoc.X802_VarAumVal03Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Copying this amount from one row to another through the properties keeps the rule
        ''' intact. A source holding 7.25 writes 7.25, and a source holding DBNull reads 0 and
        ''' writes DBNull.
        ''' </summary>
        Public Property X802_VarAumVal04() As Decimal
            Get
                Try
                    ' If the column holds a String, CType parses it with the current culture, so
                    ' "15.75" reads 15.75 where the decimal separator is a dot. Text such as "n/a"
                    ' cannot be parsed and falls to the Catch below.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal04Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' A computed result lands here when it cancels out. For example, 4.10 + (-4.10)
                ' gives 0.00, so the column becomes DBNull rather than holding a zero sum.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal04Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal04Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal05() As Decimal
            Get
                Try
                    ' A stored value outside Decimal's range, such as a Double of 1E30, makes
                    ' CType throw OverflowException. The Catch does not handle it, so the
                    ' exception reaches the caller instead of reading 0.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal05Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' Decimal.MinValue and Decimal.MaxValue are non-zero and pass through the Else
                ' branch unchanged. The setter never limits the range, it only singles out zero.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal05Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal05Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal06() As Decimal
            Get
                Try
                    ' While the row is in an edit begun by BeginEdit, this read returns the
                    ' proposed value just written. CancelEdit brings back the earlier value, which
                    ' may be DBNull and then read as 0 again.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal06Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal06Column) = Convert.DBNull
                Else
                    ' Writing -0.01 stores and reads back -0.01; only an exact zero changes how
                    ' the amount is held in the column.
                    Me(Me.dtX802RFSoc.X802_VarAumVal06Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull on this column returns True both for an amount that was never set and for
        ''' one set to 0 through this property. The property itself reads 0 in both cases.
        ''' </summary>
        Public Property X802_VarAumVal07() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal07Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' Starting from DBNull, writing 0, then 12, then 0 assigns DBNull, 12 and DBNull
                ' in turn. Each assignment raises the column events, so listeners see three
                ' changes while the property reads 0 before and after.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal07Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal07Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal08() As Decimal
            Get
                Try
                    ' The getter returns a Decimal value, not a link into the row. Changing the
                    ' returned number leaves the column as it was until the result is written back
                    ' through the setter.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal08Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal08Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal08Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Because 0 and DBNull are interchangeable here, comparing two rows by this property
        ''' treats a missing amount and a zeroed one as equal. Comparing the raw column values with
        ''' Equals does not.
        ''' </summary>
        Public Property X802_VarAumVal10() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal10Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    ' In a DataView sorted ascending on this column, DBNull sorts before any
                    ' value. Rows zeroed here therefore come before negative amounts such as
                    ' -5.00, although the property reads 0 for them.
                    Me(Me.dtX802RFSoc.X802_VarAumVal10Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal10Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Averages differ between the property and the column. For three rows set to 10, 0 and 20,
        ''' averaging the property in code gives 10, while Compute with Avg on the column skips the
        ''' null row and gives 15.
        ''' </summary>
        Public Property X802_VarAumVal11() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal11Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal11Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal11Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal13() As Decimal
            Get
                Try
                    ' Any column type that CType can turn into a Decimal reads through here. A
                    ' stored Integer 3 reads as 3, with no scale.
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal13Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' RejectChanges after writing 0 restores the original stored amount, because
                ' DBNull was written as a proposed change like any other value.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal13Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal13Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' WriteXml leaves columns holding DBNull out of a row's element. An amount written as 0 is
        ''' therefore absent from the XML, and ReadXml brings it back as DBNull, which reads 0.
        ''' </summary>
        Public Property X802_VarAumVal14() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal14Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal14Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal14Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' If the row is saved through a DataAdapter, an amount set to 0 is sent as DBNull, so the
        ''' database column receives NULL rather than 0.
        ''' </summary>
        Public Property X802_VarAumVal15() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal15Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal15Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal15Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' GetChanges includes a row whose only change is setting this amount to 0, because storing
        ''' DBNull over a stored amount moves the row to Modified.
        ''' </summary>
        Public Property X802_VarAumVal16() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal16Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal16Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal16Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Select or DataView filter that compares this column with 0 matches none of the rows
        ''' zeroed through this property. An IS NULL test, or ISNULL on the column compared with 0,
        ''' finds them.
        ''' </summary>
        Public Property X802_VarAumVal17() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal17Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal17Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal17Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal18() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal18Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal18Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal18Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Multiplying by zero also ends up here. For example, 2.5 * 0 gives 0.0, and the setter
        ''' stores DBNull instead.
        ''' </summary>
        Public Property X802_VarAumVal24() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal24Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal24Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal24Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal25() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal25Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal25Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal25Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Rounding before writing can produce a zero. For example, Math.Round(0.004D, 2) gives
        ''' 0.00, which the setter stores as DBNull.
        ''' </summary>
        Public Property X802_VarAumVal29() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal29Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal29Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal29Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal30() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal30Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal30Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal30Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A caller that needs to tell a real zero from a missing amount cannot do so with this
        ''' property. It has to read the column directly, for example with IsNull, before going
        ''' through the property.
        ''' </summary>
        Public Property X802_VarAumVal31() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal31Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal31Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal31Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal32() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal32Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal32Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal32Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Incrementing through the property works from a missing amount. With the column DBNull,
        ''' adding 5 to the read value gives 0 + 5 = 5, which is stored.
        ''' </summary>
        Public Property X802_VarAumVal33() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal33Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal33Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal33Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal34() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal34Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal34Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal34Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal35() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal35Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal35Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal35Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The only flag on this row. It uses the same rule as the amounts, with False taking the
        ''' place of 0.
        ''' </summary>
        Public Property X802_TraVal39() As Boolean
            Get
                ' With a stored number, CType gives True for any non-zero value and False for
                ' zero, so a 1 reads True. A String converts by its text, so "True" reads True.
                Try
                    ' DBNull, and any stored value that CType cannot turn into a Boolean, reads as
                    ' False. This is the other half of the rule in the setter, so writing False
                    ' and reading it back gives False.
                    Return CType(Me(Me.dtX802RFSoc.X802_TraVal39Column), [Boolean])
                Catch e As InvalidCastException
                    ' Because every unconvertible value reads False, writing the result back
                    ' clears the column to DBNull, just as the amount getters do with 0.
                    Return False
                End Try
            End Get

            Set(ByVal value As [Boolean])
                ' False is never stored, so the column only ever receives True or DBNull from this
                ' setter. A filter or Select expression on this column must test for null, not for
                ' False, to find the rows that read as False here.
                If value = False Then
                    ' This branch assigns even when the column already holds DBNull, so change
                    ' events fire although the property reads False before and after.
                    Me(Me.dtX802RFSoc.X802_TraVal39Column) = Convert.DBNull
                Else
                    ' Only True reaches the column through this branch.
                    Me(Me.dtX802RFSoc.X802_TraVal39Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This property shares the number 39 with the flag above, but the two are separate
        ''' columns. Each has bridator own null rule, so setting one does not clear the other.
        ''' </summary>
        Public Property X802_VarAumVal39() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal39Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal39Column) = Convert.DBNull
                Else
                    ' Writing 39.00 here leaves X802_TraVal39Column untouched, so a row can read
                    ' True for the flag while this amount reads 0, or 39.00 while the flag reads
                    ' False.
                    Me(Me.dtX802RFSoc.X802_VarAumVal39Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal40() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal40Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal40Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal40Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps trailing zeros, so writing 1.50 reads back 1.50, not 1.5. A formatted
        ''' display therefore follows the scale the writer used.
        ''' </summary>
        Public Property X802_VarAumVal42() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal42Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal42Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal42Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal43() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal43Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal43Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal43Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Subtraction can reach the DBNull branch too. For example, 100.00 - 100.00 gives 0.00, so
        ''' a balance that nets to zero stores DBNull.
        ''' </summary>
        Public Property X802_VarAumVal44() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal44Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal44Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal44Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal47() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal47Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal47Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal47Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Two writes in a row keep only the last one. Writing 8 then 0 leaves DBNull, and reading
        ''' gives 0.
        ''' </summary>
        Public Property X802_VarAumVal48() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal48Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal48Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal48Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal49() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal49Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal49Column) = Convert.DBNull
                Else
                    Me(Me.dtX802RFSoc.X802_VarAumVal49Column) = value
                End If
            End Set
        End Property

        Public Property X802_VarAumVal50() As Decimal
            Get
                ' Every amount getter on this row ends the same way. Only the column object passed
                ' to the indexer differs, so a mistyped column reference would silently read
                ' another amount.
                Try
                    Return CType(Me(Me.dtX802RFSoc.X802_VarAumVal50Column), [Decimal])
                Catch e As InvalidCastException
                    Return New [Decimal]()
                End Try
            End Get

            Set(ByVal value As [Decimal])
                ' Decimal equality ignores scale, so 0, 0.0 and 0.000000 all compare equal to the
                ' literal 0 here.
                If value = 0 Then
                    Me(Me.dtX802RFSoc.X802_VarAumVal50Column) = Convert.DBNull
                Else
                    ' A non-zero value from any arithmetic, for example 0.1 * 3 = 0.3 in Decimal,
                    ' is stored exactly as computed, with no adjustment of scale.
                    Me(Me.dtX802RFSoc.X802_VarAumVal50Column) = value
                End If
            End Set
        End Property

    End Class

End Class
