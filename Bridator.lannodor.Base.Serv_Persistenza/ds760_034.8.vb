Imports Microsoft.VisualBasic
Imports System
Imports Bridator.Framework.Base.Serv_DefBase.SharedFunctions

Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount has the same shape: a read/write property and a read-only overload taking
        ''' bolNegative, both bound to one column. When adding an amount, every column reference in
        ''' bridator two properties must name the same column, or reads and writes will reach different
        ''' fields.
        ''' </summary>
        Public Property I_ImpSosQ53() As Decimal
            Get
                ' The plain getter passes False, so it always returns the same value as the
                ' overload called with bolNegative = False. Me(column) can yield DBNull.Value for
                ' an empty cell. Turning that object into a Decimal is left entirely to
                ' GetFieldDec, which also receives the column name.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ53Column), dt760_034.I_ImpSosQ53Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter has no bolNegative argument, so the negative option affects reads
                ' only and the value goes to SetField as given. SetField receives the current cell
                ' value, the new value and the column name, in that order.
                SetField(Me(dt760_034.I_ImpSosQ53Column), Value, dt760_034.I_ImpSosQ53Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter; writes go through the parameterless property above. The
        ''' flag is forwarded unchanged, so bridator meaning is whatever GetFieldDec gives it.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ53(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This differs from the plain getter only in the third argument. For any row,
                ' I_ImpSosQ53(False) and I_ImpSosQ53 give the same Decimal, and I_ImpSosQ53(True)
                ' can differ from them only through what GetFieldDec does with the flag.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ53Column), dt760_034.I_ImpSosQ53Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as I_ImpSosQ53: the plain getter fixes bolNegative to False and the setter
        ''' writes through SetField on the same column.
        ''' </summary>
        Public Property I_ImpSosQ58IRata() As Decimal
            Get
                ' Me(column) is the DataRow indexer keyed by the DataColumn object, so the lookup
                ' does not depend on the name string. The ColumnName passed second is only handed
                ' to GetFieldDec alongside the cell value.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ58IRataColumn), dt760_034.I_ImpSosQ58IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Me(column) is evaluated before SetField runs, so its first argument is the value
                ' still in the cell, not Value. A caller who needs the previous amount must read
                ' it before assigning.
                SetField(Me(dt760_034.I_ImpSosQ58IRataColumn), Value, dt760_034.I_ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two I_ImpSosQ58IRata properties by argument list. Writing
        ''' row.I_ImpSosQ58IRata = x reaches the read/write one, and row.I_ImpSosQ58IRata(True)
        ''' reaches this one. Assigning to the indexed form does not compile because this overload
        ''' is ReadOnly.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ58IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This uses the same column reference as the getter and setter above. If only one
                ' of these three calls were pointed at another column, a read with True would
                ' reach a different cell from the one written.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ58IRataColumn), dt760_034.I_ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has its own column and its own pair of accessors. Nothing here reads or writes the
        ''' Q58 or Q61 cells, so each IRata amount is stored and fetched independently of the
        ''' others.
        ''' </summary>
        Public Property I_ImpSosQ60IRata() As Decimal
            Get
                ' The DataRow indexer throws an ArgumentException when the column belongs to
                ' another table, so dt760_034.I_ImpSosQ60IRataColumn has to come from this row's
                ' own table.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ60IRataColumn), dt760_034.I_ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' On a row in the Deleted state, reading Me(column) without a version throws
                ' DeletedRowInaccessibleException before SetField is reached, so assigning to a
                ' deleted row fails at this line.
                SetField(Me(dt760_034.I_ImpSosQ60IRataColumn), Value, dt760_034.I_ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ60IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' With bolNegative True, the call becomes GetFieldDec(current cell, column name,
                ' True). The cell and the name are the same two arguments the plain getter sends.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ60IRataColumn), dt760_034.I_ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ61IRata() As Decimal
            Get
                ' Each call evaluates dt760_034.I_ImpSosQ61IRataColumn twice, once for the indexer
                ' and once for ColumnName. Both must resolve to the same DataColumn so that the
                ' name GetFieldDec receives describes the cell it is given.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IRataColumn), dt760_034.I_ImpSosQ61IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter takes no flag, so a value written here is stored through SetField
                ' exactly as the caller supplied it. Sign handling through bolNegative can only
                ' take effect later, on read.
                SetField(Me(dt760_034.I_ImpSosQ61IRataColumn), Value, dt760_034.I_ImpSosQ61IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ61IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ61IRataColumn), dt760_034.I_ImpSosQ61IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ69Cod1() As Decimal
            Get
                ' The row gives no shortcut between amounts. Reading I_ImpSosQ69Cod1 always goes
                ' back to its own cell through GetFieldDec, with no caching in this class.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ69Cod1Column), dt760_034.I_ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ69Cod1Column), Value, dt760_034.I_ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ69Cod1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A read with True and a read with False at the same moment see the same cell
                ' object. Any difference between the two results comes from GetFieldDec alone.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ69Cod1Column), dt760_034.I_ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Saldo amount and the IAcc amount of the same Q number further down are separate
        ''' columns. Writing one never changes the other.
        ''' </summary>
        Public Property I_ImpSosQ62Saldo() As Decimal
            Get
                ' GetFieldDec receives the object as the indexer returns it, so a DBNull cell and
                ' a stored zero reach it as different inputs. Whether both come back as 0 is
                ' decided there.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62SaldoColumn), dt760_034.I_ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a non-nullable Decimal, so this setter cannot pass DBNull. Emptying the
                ' cell needs a route other than this property.
                SetField(Me(dt760_034.I_ImpSosQ62SaldoColumn), Value, dt760_034.I_ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ62Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62SaldoColumn), dt760_034.I_ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ43Saldo() As Decimal
            Get
                ' The column reference is resolved on every read rather than stored in a field of
                ' the row, so the getter always uses whatever dt760_034 currently returns for
                ' I_ImpSosQ43SaldoColumn.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43SaldoColumn), dt760_034.I_ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ43SaldoColumn), Value, dt760_034.I_ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ43Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43SaldoColumn), dt760_034.I_ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosNoleggio() As Decimal
            Get
                ' Reads carry no state between calls. Two consecutive reads with no write in
                ' between hand GetFieldDec the same cell and the same arguments.
                Return GetFieldDec(Me(dt760_034.I_ImpSosNoleggioColumn), dt760_034.I_ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosNoleggioColumn), Value, dt760_034.I_ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosNoleggio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosNoleggioColumn), dt760_034.I_ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor shape as the ImpSos amounts. Reads, writes and the negative option behave
        ''' identically here.
        ''' </summary>
        Public Property I_RiconosciQ92IRata() As Decimal
            Get
                ' Worked case: if the cell holds 100, I_RiconosciQ92IRata and
                ' I_RiconosciQ92IRata(False) both return GetFieldDec's result for 100 with False.
                ' No sign handling takes place in this class itself.
                Return GetFieldDec(Me(dt760_034.I_RiconosciQ92IRataColumn), dt760_034.I_RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning and then reading back goes through SetField and then GetFieldDec. What
                ' the getter returns after a write is therefore decided by those two helpers
                ' together.
                SetField(Me(dt760_034.I_RiconosciQ92IRataColumn), Value, dt760_034.I_RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_RiconosciQ92IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_RiconosciQ92IRataColumn), dt760_034.I_RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_AffrancaQ93IRata() As Decimal
            Get
                ' This has its own column reference. An amount written through I_RiconosciQ92IRata
                ' never appears here, even though both properties share the IRata suffix.
                Return GetFieldDec(Me(dt760_034.I_AffrancaQ93IRataColumn), dt760_034.I_AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_AffrancaQ93IRataColumn), Value, dt760_034.I_AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_AffrancaQ93IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_AffrancaQ93IRataColumn), dt760_034.I_AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosT29() As Decimal
            Get
                ' The T amounts have similar names but bind to separate columns. Copying one
                ' accessor to make another needs every T number changed in all three calls.
                Return GetFieldDec(Me(dt760_034.I_ImpSosT29Column), dt760_034.I_ImpSosT29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosT29Column), Value, dt760_034.I_ImpSosT29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosT29Column), dt760_034.I_ImpSosT29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosT10() As Decimal
            Get
                ' I_ImpSosT10 and I_ImpSosT105 differ only by a trailing digit. A mismatch between
                ' the two in any call would silently read or write the other cell.
                Return GetFieldDec(Me(dt760_034.I_ImpSosT10Column), dt760_034.I_ImpSosT10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosT10Column), Value, dt760_034.I_ImpSosT10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosT10Column), dt760_034.I_ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosT105() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosT105Column), dt760_034.I_ImpSosT105Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField is given the T105 cell and column name here. Writes to T10 go through
                ' their own setter above and never touch this cell.
                SetField(Me(dt760_034.I_ImpSosT105Column), Value, dt760_034.I_ImpSosT105Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosT105(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosT105Column), dt760_034.I_ImpSosT105Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ62IAcc() As Decimal
            Get
                ' This reads the IAcc cell for Q62. The flag is fixed at False, as in every
                ' parameterless getter in this row.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62IAccColumn), dt760_034.I_ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosQ62IAccColumn), Value, dt760_034.I_ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ62IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62IAccColumn), dt760_034.I_ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ43IAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43IAccColumn), dt760_034.I_ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The call order matches every other setter: current cell, new value, column name.
                ' SetField relies on that position, so the arguments must not be swapped when
                ' editing.
                SetField(Me(dt760_034.I_ImpSosQ43IAccColumn), Value, dt760_034.I_ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43IAccColumn), dt760_034.I_ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pattern, bound to I_EccVersVSColumn in every call.
        ''' </summary>
        Public Property I_EccVersVS() As Decimal
            Get
                ' This is the same read path as the ImpSos amounts: the indexer fetches the raw
                ' cell, and GetFieldDec turns it into a Decimal using the column name and False.
                Return GetFieldDec(Me(dt760_034.I_EccVersVSColumn), dt760_034.I_EccVersVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_EccVersVSColumn), Value, dt760_034.I_EccVersVSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Passing the caller's flag through unchanged means I_EccVersVS(False) is
                ' interchangeable with the plain getter at every call site.
                Return GetFieldDec(Me(dt760_034.I_EccVersVSColumn), dt760_034.I_EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two TassPlusv amounts are separate columns with independent accessors. Setting one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property I_TassPlusvIres() As Decimal
            Get
                ' The Ires getter resolves only I_TassPlusvIresColumn. A read here reflects writes
                ' made through I_TassPlusvIres and no other property in this row.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIresColumn), dt760_034.I_TassPlusvIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_TassPlusvIresColumn), Value, dt760_034.I_TassPlusvIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIresColumn), dt760_034.I_TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TassPlusvMagg() As Decimal
            Get
                ' The Magg getter follows the same steps on its own column. The pair is therefore
                ' never read or written together by this class.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvMaggColumn), dt760_034.I_TassPlusvMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_TassPlusvMaggColumn), Value, dt760_034.I_TassPlusvMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last overload in the row. Like the others, it adds no logic of its
                ' own beyond choosing the column and forwarding bolNegative to GetFieldDec.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvMaggColumn), dt760_034.I_TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
