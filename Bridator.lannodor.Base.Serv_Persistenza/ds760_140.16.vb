Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Flagged read of section 1 code 01. bolNegative goes straight to GetFieldlong, so passing
        ''' False gives the same result as a plain read of this column.
        ''' </summary>
        Public Property Tot_S1_Cod01(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name are passed as a pair, and both must refer to
                ' the same column. When this block is copied for a new code, change the column in
                ' every reference, not just the first.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod01Column), dt760_140.Tot_S1_Cod01Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' This is the plain form of code 02 and the one that writes to the row, since bridator setter
        ''' passes the value on to SetField.
        ''' </summary>
        Public Property Tot_S1_Cod02() As Long
            Get
                ' Reading with a fixed False flag keeps this getter equal to Tot_S1_Cod02(False).
                ' If either read changes, change the other to match.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod02Column), dt760_140.Tot_S1_Cod02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the same cell, the new value and the column name. The column must
                ' be the one the getter reads, or a value written here would not be the value read
                ' back.
                SetField(Me(dt760_140.Tot_S1_Cod02Column), Value, dt760_140.Tot_S1_Cod02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of code 02. The form that writes to the row is the parameterless
        ''' Tot_S1_Cod02().
        ''' </summary>
        Public Property Tot_S1_Cod02(ByVal bolNegative As Boolean) As Long
            Get
                ' Tot_S1_Cod02(False) and the parameterless getter give GetFieldlong exactly the
                ' same three inputs. With True, the cell and the column name stay the same and
                ' only the third argument changes, so any difference between the two results comes
                ' from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod02Column), dt760_140.Tot_S1_Cod02Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' From code 03 to code 45, including VS and TS, each code repeats the pattern of code 02:
        ''' a plain property that reads with False and writes through SetField, and a flagged
        ''' property for reads that take bolNegative. Adding a code means adding both properties,
        ''' plus a matching Column property on _760_140DataTable.
        ''' </summary>
        Public Property Tot_S1_Cod03() As Long
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn, so the cell is
                ' found by the column object held by dt760_140, not by its name. The name travels
                ' separately as the second argument.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod03Column), dt760_140.Tot_S1_Cod03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is evaluated before SetField runs, so SetField gets the value
                ' now in the cell as well as the new one. For example, if the cell holds 10 and 25
                ' is assigned, the call is SetField(10, 25, column name).
                SetField(Me(dt760_140.Tot_S1_Cod03Column), Value, dt760_140.Tot_S1_Cod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets the two properties share a name because their parameter lists differ.
        ''' Writing Tot_S1_Cod03(True) binds to this one, and leaving out the Boolean binds to the
        ''' parameterless form.
        ''' </summary>
        Public Property Tot_S1_Cod03(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell and column name as the plain getter; bolNegative is
                ' forwarded in place of the literal False.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod03Column), dt760_140.Tot_S1_Cod03Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' Each property reaches its column through its own Column member on dt760_140, so the
        ''' order of declarations in this class has no effect on which cell is read or written.
        ''' </summary>
        Public Property Tot_S1_Cod05() As Long
            Get
                ' The getter does no conversion of its own and returns whatever Long GetFieldlong
                ' produces. A null or non-numeric cell reaches GetFieldlong as the raw Object from
                ' the indexer.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod05Column), dt760_140.Tot_S1_Cod05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long here, so any conversion from the caller's type happens
                ' at the assignment, before this setter runs.
                SetField(Me(dt760_140.Tot_S1_Cod05Column), Value, dt760_140.Tot_S1_Cod05Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod05Column), dt760_140.Tot_S1_Cod05Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod06() As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod06Column), dt760_140.Tot_S1_Cod06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod06Column), Value, dt760_140.Tot_S1_Cod06Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod06(ByVal bolNegative As Boolean) As Long
            Get
                ' When the flag is decided at run time, pass it to this form instead of branching
                ' between the two forms. With False, both forms give GetFieldlong the same
                ' arguments.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod06Column), dt760_140.Tot_S1_Cod06Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod09() As Long
            Get
                ' ColumnName is read from the column object on every call. Renaming the column in
                ' the table therefore changes the name passed here without any edit to this
                ' property.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod09Column), dt760_140.Tot_S1_Cod09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter returns nothing and adds no checks of its own, so whatever SetField
                ' does with an unacceptable value is the only signal the caller gets.
                SetField(Me(dt760_140.Tot_S1_Cod09Column), Value, dt760_140.Tot_S1_Cod09Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod09(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod09Column), dt760_140.Tot_S1_Cod09Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        ''' <summary>
        ''' VS and TS are handled exactly like the numbered codes; only the column each one
        ''' references is different.
        ''' </summary>
        Public Property Tot_S1_CodVS() As Long
            Get
                ' A lettered code takes the place of the number in two names, the property
                ' Tot_S1_CodVS and the table member Tot_S1_CodVSColumn. A search for a code must
                ' use the letters in both.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodVSColumn), dt760_140.Tot_S1_CodVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Nothing here compares Value with the current contents, so assigning the value
                ' already stored still calls SetField. What happens to an unchanged value is up to
                ' SetField.
                SetField(Me(dt760_140.Tot_S1_CodVSColumn), Value, dt760_140.Tot_S1_CodVSColumn.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_CodVS(ByVal bolNegative As Boolean) As Long
            Get
                ' This forwards the caller's flag for the VS column, in the same way as the
                ' numbered flagged reads.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodVSColumn), dt760_140.Tot_S1_CodVSColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_CodTS() As Long
            Get
                ' TS reads its own column, Tot_S1_CodTSColumn. It shares no storage with VS, even
                ' though the two are declared side by side and handled the same way.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodTSColumn), dt760_140.Tot_S1_CodTSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_CodTSColumn), Value, dt760_140.Tot_S1_CodTSColumn.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_CodTS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodTSColumn), dt760_140.Tot_S1_CodTSColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod17() As Long
            Get
                ' Each read goes back to the row through Me(...) and keeps no cached copy.
                ' Provided SetField stores the value in the cell, the next read after a write sees
                ' it with no refresh.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod17Column), dt760_140.Tot_S1_Cod17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod17Column), Value, dt760_140.Tot_S1_Cod17Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod17Column), dt760_140.Tot_S1_Cod17Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod20() As Long
            Get
                ' Because False is fixed here, code that needs the flagged read with True must
                ' call the parameterised form. This getter gives no way to pass the flag.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod20Column), dt760_140.Tot_S1_Cod20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod20Column), Value, dt760_140.Tot_S1_Cod20Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod20Column), dt760_140.Tot_S1_Cod20Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod24() As Long
            Get
                ' The getter and the setter each evaluate Me(...) on their own. Tot_S1_Cod24 += 1
                ' on a cell holding 7 reads 7, adds 1 in Long, then calls SetField(7, 8, column
                ' name); nothing makes the read and the write a single step.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod24Column), dt760_140.Tot_S1_Cod24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod24Column), Value, dt760_140.Tot_S1_Cod24Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod24Column), dt760_140.Tot_S1_Cod24Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod28() As Long
            Get
                ' No property in this class keeps a private field. The value lives only in the
                ' DataRow cell, so it follows whatever the underlying table holds.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod28Column), dt760_140.Tot_S1_Cod28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod28Column), Value, dt760_140.Tot_S1_Cod28Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod28Column), dt760_140.Tot_S1_Cod28Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod34() As Long
            Get
                ' Every read goes through the DataRow indexer. On a row that has been deleted, the
                ' indexer raises DeletedRowInaccessibleException before GetFieldlong is reached.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod34Column), dt760_140.Tot_S1_Cod34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter also reads the cell first to build its first argument, so on a
                ' deleted row the same indexer exception occurs before SetField is called.
                SetField(Me(dt760_140.Tot_S1_Cod34Column), Value, dt760_140.Tot_S1_Cod34Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod34Column), dt760_140.Tot_S1_Cod34Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod38() As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod38Column), dt760_140.Tot_S1_Cod38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod38Column), Value, dt760_140.Tot_S1_Cod38Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod38Column), dt760_140.Tot_S1_Cod38Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod41() As Long
            Get
                ' Arguments are evaluated left to right, so the cell is read before ColumnName is
                ' fetched. Both come from the same Column member, so the order does not change the
                ' result.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod41Column), dt760_140.Tot_S1_Cod41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod41Column), Value, dt760_140.Tot_S1_Cod41Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod41Column), dt760_140.Tot_S1_Cod41Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod42() As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod42Column), dt760_140.Tot_S1_Cod42Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod42Column), Value, dt760_140.Tot_S1_Cod42Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod42Column), dt760_140.Tot_S1_Cod42Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod43() As Long
            Get
                ' Reads and writes of code 43 address only Tot_S1_Cod43Column, and no property
                ' here reads one code's cell to compute another.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod43Column), dt760_140.Tot_S1_Cod43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod43Column), Value, dt760_140.Tot_S1_Cod43Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod43Column), dt760_140.Tot_S1_Cod43Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod44() As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod44Column), dt760_140.Tot_S1_Cod44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod44Column), Value, dt760_140.Tot_S1_Cod44Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod44Column), dt760_140.Tot_S1_Cod44Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

        Public Property Tot_S1_Cod45() As Long
            Get
                ' Like every parameterless getter in this class, this one passes the literal
                ' False. Only the overload with a Boolean parameter lets the caller choose the
                ' flag.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod45Column), dt760_140.Tot_S1_Cod45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.Tot_S1_Cod45Column), Value, dt760_140.Tot_S1_Cod45Column.ColumnName)
            End Set
        End Property

        Public Property Tot_S1_Cod45(ByVal bolNegative As Boolean) As Long
            Get
                ' Tot_S1_Cod45(True) becomes GetFieldlong(cell of Tot_S1_Cod45Column, that
                ' column's name, True). No other cell of the row is read in this call.
                Return GetFieldlong(Me(dt760_140.Tot_S1_Cod45Column), dt760_140.Tot_S1_Cod45Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Long)

            End Set
        End Property

    End Class


End Class
