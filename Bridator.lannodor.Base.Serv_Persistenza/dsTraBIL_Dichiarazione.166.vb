Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The properties through ErroC_B20 share one pattern. The value is read from the row
        ''' indexer by column object, and the column name is passed alongside it to the base helper.
        ''' Both arguments of each call must name the same column, or a copy-paste mismatch would
        ''' read one column while reporting another.
        ''' </summary>
        Public Property ErroC_B05() As Short
            Get
                ' The row indexer returns the current version of the value. Reading it on a row
                ' that has been deleted throws instead of giving back the last value.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B05Column), Me.dtBIL_088.ErroC_B05Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter reads the existing value through the indexer before passing the new
                ' one. Even a write therefore fails on a deleted row. What happens with the old
                ' and new values is up to SetField.
                Me.SetField(Me(Me.dtBIL_088.ErroC_B05Column), Value, Me.dtBIL_088.ErroC_B05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ErroC_B06 and the properties after it take their column objects from dtBIL_088, so each
        ''' column member must exist on that table for the code to compile. At run time the indexer
        ''' throws ArgumentException if the column object does not belong to this row's table, and
        ''' it does so before GetFieldShort is ever reached.
        ''' </summary>
        Public Property ErroC_B06() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B06Column), Me.dtBIL_088.ErroC_B06Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B06Column), Value, Me.dtBIL_088.ErroC_B06Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B07() As Short
            Get
                ' When the cell holds no value, the indexer returns DBNull.Value rather than
                ' Nothing or zero. The getter does no conversion of its own, so what ErroC_B07
                ' gives back for an empty cell depends entirely on GetFieldShort.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B07Column), Me.dtBIL_088.ErroC_B07Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Because Value is declared Short, its range of -32768 to 32767 is settled before
                ' SetField runs. For example, assigning an Integer variable holding 40000 raises
                ' OverflowException at the property call under Option Strict Off. It is a compile
                ' error when the value is a constant or Option Strict is On.
                Me.SetField(Me(Me.dtBIL_088.ErroC_B07Column), Value, Me.dtBIL_088.ErroC_B07Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B08() As Short
            Get
                ' ColumnName is read from the column object at run time, not written as a literal.
                ' The name passed as the last argument therefore always matches the column's
                ' current name, even if the table's schema renames the column.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B08Column), Me.dtBIL_088.ErroC_B08Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B08Column), Value, Me.dtBIL_088.ErroC_B08Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B09Column), Me.dtBIL_088.ErroC_B09Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B09Column), Value, Me.dtBIL_088.ErroC_B09Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B10Column), Me.dtBIL_088.ErroC_B10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B10Column), Value, Me.dtBIL_088.ErroC_B10Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B11Column), Me.dtBIL_088.ErroC_B11Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B11Column), Value, Me.dtBIL_088.ErroC_B11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The error properties are independent columns. Setting ErroC_B12 does not touch ErroC_B11
        ''' or ErroC_B13, and nothing here resets them when related values change.
        ''' </summary>
        Public Property ErroC_B12() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B12Column), Me.dtBIL_088.ErroC_B12Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B12Column), Value, Me.dtBIL_088.ErroC_B12Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B13() As Short
            Get
                ' The getter keeps no copy of the value, and each read goes back to the row. A
                ' change made through the untyped indexer or another accessor therefore shows up
                ' on the next read of ErroC_B13.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B13Column), Me.dtBIL_088.ErroC_B13Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B13Column), Value, Me.dtBIL_088.ErroC_B13Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B14() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B14Column), Me.dtBIL_088.ErroC_B14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B14Column), Value, Me.dtBIL_088.ErroC_B14Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B15Column), Me.dtBIL_088.ErroC_B15Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A caller cannot clear this column by passing Nothing, because Nothing assigned
                ' to a Short parameter becomes 0. SetField then receives 0 as an ordinary value,
                ' not an empty marker.
                Me.SetField(Me(Me.dtBIL_088.ErroC_B15Column), Value, Me.dtBIL_088.ErroC_B15Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B16() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B16Column), Me.dtBIL_088.ErroC_B16Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B16Column), Value, Me.dtBIL_088.ErroC_B16Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B17() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B17Column), Me.dtBIL_088.ErroC_B17Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B17Column), Value, Me.dtBIL_088.ErroC_B17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Renaming one of these properties changes the public member that callers bind to but not
        ''' the column it reads. The column stays fixed by the ErroC_B18Column member used inside.
        ''' </summary>
        Public Property ErroC_B18() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B18Column), Me.dtBIL_088.ErroC_B18Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B18Column), Value, Me.dtBIL_088.ErroC_B18Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B19() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B19Column), Me.dtBIL_088.ErroC_B19Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B19Column), Value, Me.dtBIL_088.ErroC_B19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ErroC_B20 ends the unbroken B05 to B20 run of sixteen Short error properties. Adding a
        ''' B21 means adding both the column member on dtBIL_088 and a property written the same
        ''' way.
        ''' </summary>
        Public Property ErroC_B20() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_B20Column), Me.dtBIL_088.ErroC_B20Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_B20Column), Value, Me.dtBIL_088.ErroC_B20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This field is typed Short like the error fields and read with GetFieldShort. Changing
        ''' the property type means switching to the helper that matches it.
        ''' </summary>
        Public Property NonGeneraProCEE() As Short
            Get
                ' Nothing in the property limits NonGeneraProCEE to 0 and 1 or to any other set.
                ' Every Short value, negative ones included, is handed to SetField unchanged.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.NonGeneraProCEEColumn), Me.dtBIL_088.NonGeneraProCEEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.NonGeneraProCEEColumn), Value, Me.dtBIL_088.NonGeneraProCEEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on, the request and completion values are Strings read with GetFieldString.
        ''' The error field that follows each pair stays Short.
        ''' </summary>
        Public Property RichC_N72() As String
            Get
                ' For String properties an empty cell again comes back from the indexer as
                ' DBNull.Value. Whether RichC_N72 returns Nothing, an empty string or something
                ' else for it is decided by GetFieldString, not here.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N72Column), Me.dtBIL_088.RichC_N72Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A Nothing value is passed to SetField as it is. The property does not turn it
                ' into DBNull.Value or an empty string itself.
                Me.SetField(Me(Me.dtBIL_088.RichC_N72Column), Value, Me.dtBIL_088.RichC_N72Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N72() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N72Column), Me.dtBIL_088.CompC_N72Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N72Column), Value, Me.dtBIL_088.CompC_N72Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N72() As Short
            Get
                ' ErroC_N72 keeps the Short type and the GetFieldShort helper even though its two
                ' neighbours are Strings. Copying a neighbour's accessor here would call the wrong
                ' helper for this column.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N72Column), Me.dtBIL_088.ErroC_N72Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_N72Column), Value, Me.dtBIL_088.ErroC_N72Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N19 group repeats the N72 layout of request, completion and error columns. The three
        ''' are separate columns, so writing RichC_N19 leaves CompC_N19 and ErroC_N19 as they were.
        ''' </summary>
        Public Property RichC_N19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N19Column), Me.dtBIL_088.RichC_N19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.RichC_N19Column), Value, Me.dtBIL_088.RichC_N19Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N19Column), Me.dtBIL_088.CompC_N19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N19Column), Value, Me.dtBIL_088.CompC_N19Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N19() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N19Column), Me.dtBIL_088.ErroC_N19Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_088.ErroC_N19Column), Value, Me.dtBIL_088.ErroC_N19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same String pattern applies here. The property itself does not check the value, so
        ''' any text is passed straight to SetField.
        ''' </summary>
        Public Property TrasTracontSitCont() As String
            Get
                ' If SetField stores the text in the column and that column has a MaxLength set,
                ' the DataTable rejects longer strings with ArgumentException.
                Return Me.GetFieldString(Me(Me.dtBIL_088.TrasTracontSitContColumn), Me.dtBIL_088.TrasTracontSitContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.TrasTracontSitContColumn), Value, Me.dtBIL_088.TrasTracontSitContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rich_N29, Comp_N29 and Bil_N29 have no matching error field in this row, unlike the C_
        ''' groups above.
        ''' </summary>
        Public Property Rich_N29() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N29Column), Me.dtBIL_088.Rich_N29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N29Column), Value, Me.dtBIL_088.Rich_N29Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N29() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_N29Column), Me.dtBIL_088.Comp_N29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_N29Column), Value, Me.dtBIL_088.Comp_N29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Bil_N29 is the last accessor in the row class. A new column added to dtBIL_088 gets no
        ''' property until one is written here with the helper that matches its type: GetFieldShort
        ''' for Short and GetFieldString for String.
        ''' </summary>
        Public Property Bil_N29() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N29Column), Me.dtBIL_088.Bil_N29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_088.Bil_N29Column), Value, Me.dtBIL_088.Bil_N29Column.ColumnName)
            End Set
        End Property


    End Class

End Class
