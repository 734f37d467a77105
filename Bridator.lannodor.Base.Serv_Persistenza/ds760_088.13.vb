Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The column name is passed together with the column value on every get and set, so both
        ''' arguments must come from the same column object.
        ''' </summary>
        Public Property ChkLst_Altro04No() As String
            Get
                ' The getter reads the current cell through the DataRow indexer, keyed by the
                ' column object, and passes that raw value with the same column's name to
                ' GetFieldString, which produces the returned String.
                Return GetFieldString(Me(dt760_088.ChkLst_Altro04NoColumn), dt760_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the cell's current value, read before the write, so
                ' SetField gets the old value, the new Value and the column name, in that order.
                SetField(Me(dt760_088.ChkLst_Altro04NoColumn), Value, dt760_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each numbered "other" entry is a group of four string columns: Cod, Dex, Yes and No. The
        ''' getters and setters for all of them pass values through GetFieldString and SetField
        ''' unchanged, with no range or format check.
        ''' </summary>
        Public Property ChkLst_Altro05Cod() As String
            Get
                ' Group 05 begins here. Its Cod column is read in the same way as Altro04No, with
                ' both the cell value and the name taken from ChkLst_Altro05CodColumn.
                Return GetFieldString(Me(dt760_088.ChkLst_Altro05CodColumn), dt760_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Cod changes only this one column. Dex, Yes and No of group 05 keep their
                ' values, so the four columns of a group are never updated together here.
                SetField(Me(dt760_088.ChkLst_Altro05CodColumn), Value, dt760_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dex is the second column of group 05. Its accessors differ from Cod's only in the column
        ''' object they name.
        ''' </summary>
        Public Property ChkLst_Altro05Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro05DexColumn), dt760_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with every setter in the group, the value reaches SetField as given, even if
                ' it is Nothing.
                SetField(Me(dt760_088.ChkLst_Altro05DexColumn), Value, dt760_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Yes and No are separate string columns, so nothing here stops both from being set, or
        ''' both from being empty, for the same group.
        ''' </summary>
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro05YesColumn), dt760_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro05YesColumn), Value, dt760_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No is the last of the four columns for group 05. The next property starts group 06 with
        ''' the same Cod, Dex, Yes, No order.
        ''' </summary>
        Public Property ChkLst_Altro05No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro05NoColumn), dt760_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting No does not clear Yes, so a caller that wants only one answer per group
                ' must clear the other column itself.
                SetField(Me(dt760_088.ChkLst_Altro05NoColumn), Value, dt760_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 06 repeats the group 05 pattern. Only the number in each column reference changes.
        ''' </summary>
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro06CodColumn), dt760_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter writes one column only. To copy a whole group, all four properties
                ' must be assigned.
                SetField(Me(dt760_088.ChkLst_Altro06CodColumn), Value, dt760_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Dex() As String
            Get
                ' Each accessor names its column object twice. When a group is edited, both
                ' references must be changed together so that the value read and the name passed
                ' match.
                Return GetFieldString(Me(dt760_088.ChkLst_Altro06DexColumn), dt760_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro06DexColumn), Value, dt760_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Yes property of group 06 uses its own column and does not share state with group
        ''' 05's Yes.
        ''' </summary>
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro06YesColumn), dt760_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro06YesColumn), Value, dt760_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06No() As String
            Get
                ' GetFieldString is given the raw cell object, so any conversion of a missing or
                ' null cell to a String happens there and not in this property.
                Return GetFieldString(Me(dt760_088.ChkLst_Altro06NoColumn), dt760_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro06NoColumn), Value, dt760_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 07 begins. Its four properties follow the Cod, Dex, Yes, No order used by every
        ''' group in this class.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro07CodColumn), dt760_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No check links this code to any other row or table, so duplicate codes across
                ' groups or rows are accepted.
                SetField(Me(dt760_088.ChkLst_Altro07CodColumn), Value, dt760_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro07DexColumn), dt760_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro07DexColumn), Value, dt760_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro07YesColumn), dt760_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Yes for group 07 leaves group 07's No untouched. Both columns can hold
                ' text at the same time.
                SetField(Me(dt760_088.ChkLst_Altro07YesColumn), Value, dt760_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro07NoColumn), dt760_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro07NoColumn), Value, dt760_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 08 begins. It has the same shape as the groups before it, and nothing in this
        ''' class requires groups to be filled in numeric order.
        ''' </summary>
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro08CodColumn), dt760_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro08CodColumn), Value, dt760_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro08DexColumn), dt760_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The Dex value is stored as given, with no length limit applied in this property.
                SetField(Me(dt760_088.ChkLst_Altro08DexColumn), Value, dt760_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro08YesColumn), dt760_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro08YesColumn), Value, dt760_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last column of group 08. Its getter and setter name only ChkLst_Altro08NoColumn.
        ''' </summary>
        Public Property ChkLst_Altro08No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro08NoColumn), dt760_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro08NoColumn), Value, dt760_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 09 begins, again with Cod first.
        ''' </summary>
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro09CodColumn), dt760_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro09CodColumn), Value, dt760_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro09DexColumn), dt760_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As in the other groups, this setter passes the current cell value as the first
                ' argument, before the new value.
                SetField(Me(dt760_088.ChkLst_Altro09DexColumn), Value, dt760_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro09YesColumn), dt760_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro09YesColumn), Value, dt760_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read of No gives the stored text only. The Yes column of the same group must be read
        ''' separately to get both answers.
        ''' </summary>
        Public Property ChkLst_Altro09No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro09NoColumn), dt760_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro09NoColumn), Value, dt760_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Group 10 is the last "other" group in this class. Its four columns close the run that
        ''' began before group 05.
        ''' </summary>
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro10CodColumn), dt760_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro10CodColumn), Value, dt760_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Dex() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro10DexColumn), dt760_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing Dex for group 10 touches no other group's columns.
                SetField(Me(dt760_088.ChkLst_Altro10DexColumn), Value, dt760_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Yes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro10YesColumn), dt760_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_Altro10YesColumn), Value, dt760_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The No column of group 10 is the last of the grouped string columns. The properties
        ''' after it hold the agreement flag and when it changed.
        ''' </summary>
        Public Property ChkLst_Altro10No() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_Altro10NoColumn), dt760_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' After this setter, the row's group 10 columns hold whatever mix of values the
                ' callers last assigned. The class enforces no combined rule.
                SetField(Me(dt760_088.ChkLst_Altro10NoColumn), Value, dt760_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required-agreement flag, read as a Short. It is the only setter in this class that
        ''' checks bridator input before writing.
        ''' </summary>
        Public Property ProvConv() As Short
            Get
                ' GetFieldShort turns the raw cell into a Short. The getter makes no 0/1 check, so
                ' a value that reached the column by any route other than this setter is returned
                ' unchanged. The setter below also rejects two-digit values: 10 formats as "10",
                ' which does not occur inside "0|1".
                Return GetFieldShort(Me(dt760_088.ProvConvColumn), dt760_088.ProvConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only the strings "0" and "1" are substrings of "0|1" that a Short can format to,
                ' so only 0 and 1 pass. For example, 2 gives "2" and -1 gives "-1", and neither is
                ' found, so both are rejected.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message naming the value, column and table,
                    ' then returns without throwing. The column keeps bridator previous value, and the
                    ' caller cannot tell the assignment was ignored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ProvConv della tabella 760_088", Value.ToString))
                Else
                    ' Only an accepted 0 or 1 reaches the row, so the ProvConv column holds no
                    ' other value written through this property.
                    SetField(Me(dt760_088.ProvConvColumn), Value, dt760_088.ProvConvColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Date of the agreement change, stored as a string separate from the time. This setter
        ''' applies no date format check, so any string is written as given.
        ''' </summary>
        Public Property DatVarConv() As String
            Get
                ' The date is returned as the stored text with no parsing. Any conversion to a
                ' date type is left to the caller.
                Return GetFieldString(Me(dt760_088.DatVarConvColumn), dt760_088.DatVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing the date does not touch OraVarConv. If only one of the pair is changed,
                ' the stored date and time can describe different moments.
                SetField(Me(dt760_088.DatVarConvColumn), Value, dt760_088.DatVarConvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Time of the agreement change, kept in bridator own string column apart from DatVarConv.
        ''' Reading a full timestamp needs both properties together.
        ''' </summary>
        Public Property OraVarConv() As String
            Get
                ' Like the date, the time comes back as raw text, in whatever format was last
                ' written to the column.
                Return GetFieldString(Me(dt760_088.OraVarConvColumn), dt760_088.OraVarConvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No time format check is made here, so any string is written as given.
                SetField(Me(dt760_088.OraVarConvColumn), Value, dt760_088.OraVarConvColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
