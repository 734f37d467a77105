' Exposes the Decimal columns of table dt760_034 as typed properties on the row class of data set
' ds760_034, so callers read and write amounts by name instead of indexing the DataRow. Reads go
' through GetFieldDec and writes through SetField, both reached through DataRowBase. Each read
' passes the cell, the column's name and a sign flag, and each write passes the cell, the new
' value and the name. The class keeps no state of its own: every value lives in the underlying
' DataRow, and every column object comes from dt760_034. Both partial declarations merge at
' compile time with any other parts of ds760_034 and _760_034Row.
Imports System
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.Utility


Partial Public Class ds760_034
    Inherits DataSetBase

#Region " Generated Code "

    Partial Public Class _760_034Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each field is exposed as a read/write property plus a read-only overload taking
        ''' bolNegative. Both use the same column member for the cell and for bridator ColumnName.
        ''' </summary>
        Public Property ImpSosQ53() As Decimal
            Get
                ' Indexing the row with the DataColumn object rather than a name or ordinal ties
                ' the lookup to that exact column. DataRow's indexer throws ArgumentException if
                ' the column belongs to a different table, and DeletedRowInaccessibleException
                ' once the row has been deleted. The fixed False means the parameterless getter
                ' never asks GetFieldDec for its sign handling.
                Return GetFieldDec(Me(dt760_034.ImpSosQ53Column), dt760_034.ImpSosQ53Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField is handed the cell expression, the new value and the column name. Any
                ' comparison, conversion or DBNull handling is decided in DataRowBase, not in this
                ' property.
                SetField(Me(dt760_034.ImpSosQ53Column), Value, dt760_034.ImpSosQ53Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets property overloads differ only by parameter list, so ImpSosQ53 binds
        ''' to the read/write property and ImpSosQ53(True) binds to this one. Because this overload
        ''' is ReadOnly it cannot be an assignment target, and every write has to use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property ImpSosQ53(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Worked case: row.ImpSosQ53(False) and row.ImpSosQ53 build the same three
                ' arguments (the same cell, the same ColumnName and False), so they always return
                ' the same value. Only passing True changes what GetFieldDec is asked to do.
                Return GetFieldDec(Me(dt760_034.ImpSosQ53Column), dt760_034.ImpSosQ53Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ58IRata() As Decimal
            Get
                ' The column member appears in both arguments. If only one were changed to another
                ' column, the value would come from one cell while the name passed with it
                ' described a different column.
                Return GetFieldDec(Me(dt760_034.ImpSosQ58IRataColumn), dt760_034.ImpSosQ58IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Adding another amount column means repeating this set of getter, setter and
                ' bolNegative overload, with the same column reference in all four places.
                SetField(Me(dt760_034.ImpSosQ58IRataColumn), Value, dt760_034.ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ58IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is passed straight through, so a caller can pick the sign handling at
                ' run time, for example ImpSosQ58IRata(isCredit), instead of branching between the
                ' two overloads.
                Return GetFieldDec(Me(dt760_034.ImpSosQ58IRataColumn), dt760_034.ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ60IRata() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ60IRataColumn), dt760_034.ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ60IRataColumn), Value, dt760_034.ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ60IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ60IRataColumn), dt760_034.ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ61IRata() As Decimal
            Get
                ' The property type is Decimal, so callers always get a number, never Nothing or
                ' DBNull. How an empty cell turns into a number is decided inside GetFieldDec.
                Return GetFieldDec(Me(dt760_034.ImpSosQ61IRataColumn), dt760_034.ImpSosQ61IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ61IRataColumn), Value, dt760_034.ImpSosQ61IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ61IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ61IRataColumn), dt760_034.ImpSosQ61IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ69Cod1() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ69Cod1Column), dt760_034.ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Each assignment is a separate SetField call on one column. Setting several
                ' amounts on a row is therefore applied column by column, unless the caller groups
                ' the writes with the DataRow's BeginEdit and EndEdit.
                SetField(Me(dt760_034.ImpSosQ69Cod1Column), Value, dt760_034.ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ69Cod1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ69Cod1Column), dt760_034.ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ62Saldo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ62SaldoColumn), dt760_034.ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ62SaldoColumn), Value, dt760_034.ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ62Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ62SaldoColumn), dt760_034.ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ43Saldo() As Decimal
            Get
                ' ImpSosQ43Saldo and ImpSosQ43IAcc share Q43 in their names but read different
                ' columns. The same holds for the Q62 Saldo and IAcc pair, so each must keep its
                ' own column member.
                Return GetFieldDec(Me(dt760_034.ImpSosQ43SaldoColumn), dt760_034.ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ43SaldoColumn), Value, dt760_034.ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ43Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ43SaldoColumn), dt760_034.ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosNoleggio() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosNoleggioColumn), dt760_034.ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosNoleggioColumn), Value, dt760_034.ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosNoleggio(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The sign handling is not tied to any particular column: every amount here, this
                ' one included, offers the same bolNegative overload with identical behaviour.
                Return GetFieldDec(Me(dt760_034.ImpSosNoleggioColumn), dt760_034.ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiconosciQ92IRata() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.RiconosciQ92IRataColumn), dt760_034.RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.RiconosciQ92IRataColumn), Value, dt760_034.RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiconosciQ92IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' RiconosciQ92IRata has a different prefix from the ImpSos members, but its
                ' accessors are built exactly like theirs. The prefix carries no special treatment
                ' in this class.
                Return GetFieldDec(Me(dt760_034.RiconosciQ92IRataColumn), dt760_034.RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AffrancaQ93IRata() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.AffrancaQ93IRataColumn), dt760_034.AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.AffrancaQ93IRataColumn), Value, dt760_034.AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AffrancaQ93IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.AffrancaQ93IRataColumn), dt760_034.AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosT29() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosT29Column), dt760_034.ImpSosT29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosT29Column), Value, dt760_034.ImpSosT29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosT29Column), dt760_034.ImpSosT29Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosT10() As Decimal
            Get
                ' ImpSosT10 and ImpSosT105 differ by one character yet map to separate columns.
                ' Since both are Decimal, picking the wrong one compiles and quietly reads the
                ' other cell.
                Return GetFieldDec(Me(dt760_034.ImpSosT10Column), dt760_034.ImpSosT10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosT10Column), Value, dt760_034.ImpSosT10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosT10Column), dt760_034.ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosT105() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosT105Column), dt760_034.ImpSosT105Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosT105Column), Value, dt760_034.ImpSosT105Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosT105(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosT105Column), dt760_034.ImpSosT105Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ62IAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ62IAccColumn), dt760_034.ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ62IAccColumn), Value, dt760_034.ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ62IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every other getter, this one reads only through its own column member.
                ' Reading one amount never touches another column of the row.
                Return GetFieldDec(Me(dt760_034.ImpSosQ62IAccColumn), dt760_034.ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpSosQ43IAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ43IAccColumn), dt760_034.ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.ImpSosQ43IAccColumn), Value, dt760_034.ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.ImpSosQ43IAccColumn), dt760_034.ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' EccVersVS follows the same pattern. Bridator setter takes the Decimal as given, with no range
        ''' or sign check in this class.
        ''' </summary>
        Public Property EccVersVS() As Decimal
            Get
                ' ColumnName is read from the column object at every call, so renaming the
                ' DataColumn at run time changes the name handed to GetFieldDec without any change
                ' to this code.
                Return GetFieldDec(Me(dt760_034.EccVersVSColumn), dt760_034.EccVersVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.EccVersVSColumn), Value, dt760_034.EccVersVSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' With bolNegative True, the result depends entirely on GetFieldDec, because this
                ' overload adds no logic of its own beyond passing the flag through.
                Return GetFieldDec(Me(dt760_034.EccVersVSColumn), dt760_034.EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TassPlusvIres() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.TassPlusvIresColumn), dt760_034.TassPlusvIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Setting TassPlusvIres does not recompute or clear TassPlusvMagg, or any other
                ' column, in this class. Related amounts have to be kept consistent by the caller.
                SetField(Me(dt760_034.TassPlusvIresColumn), Value, dt760_034.TassPlusvIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.TassPlusvIresColumn), dt760_034.TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TassPlusvMagg() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.TassPlusvMaggColumn), dt760_034.TassPlusvMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.TassPlusvMaggColumn), Value, dt760_034.TassPlusvMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like each read-only overload here, this reads the same cell as the parameterless
                ' TassPlusvMagg. The two can only return different results when the flag passed in
                ' is True.
                Return GetFieldDec(Me(dt760_034.TassPlusvMaggColumn), dt760_034.TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
#End Region

End Class
