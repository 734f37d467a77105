Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase


        ''' <summary>
        ''' Every amount below follows the same pair. One is a read/write property that always
        ''' passes False to GetFieldDec. The other is a read-only overload with the same name
        ''' that forwards the caller's flag. Reading without an argument is therefore the same
        ''' as passing False. What the flag changes, and how an empty or DBNull cell becomes a
        ''' Decimal, is decided by GetFieldDec and not here.
        ''' </summary>
        Public Property ImpSosQ60IRata As Decimal
            Get
                ' The cell is read through the row's indexer with the column object. The name
                ' argument comes from that same column object rather than from a literal, so
                ' renaming the column in the table keeps both arguments in step.
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ60IRataColumn), dt760_032.ImpSosQ60IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The value goes through SetField(Of Decimal) rather than a direct assignment
                ' to the cell. Whatever handling the base class applies to a write is then
                ' shared by every amount in this row.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ60IRataColumn), Value, dt760_032.ImpSosQ60IRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks the overload by bridator arguments. row.ImpSosQ60IRata(True) calls
        ''' this read-only form, while row.ImpSosQ60IRata with no argument is the writable one.
        ''' Assigning to the form with an argument does not compile, since it has no setter.
        ''' </summary>
        Public ReadOnly Property ImpSosQ60IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both overloads read the same cell. For any row, ImpSosQ60IRata(False) and
                ' ImpSosQ60IRata therefore return equal values, and only a True flag can make the
                ' two results differ.
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ60IRataColumn), dt760_032.ImpSosQ60IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each later amount repeats the pattern above. When adding one, change every column
        ''' reference in the getter, the setter and the flagged overload together, or reads and
        ''' writes will reach different cells.
        ''' </summary>
        Public Property ImpSosQ69Cod1 As Decimal
            Get
                ' The flag is fixed at False here, so a caller who wants the other treatment has
                ' to use ImpSosQ69Cod1(True).
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ69Cod1Column), dt760_032.ImpSosQ69Cod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is typed Decimal, so an Integer such as 5 assigned to this property is
                ' widened by Visual Basic to 5D before SetField sees it.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ69Cod1Column), Value, dt760_032.ImpSosQ69Cod1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This uses the same column as the writable ImpSosQ69Cod1 above. It only exposes the flag
        ''' and cannot store anything.
        ''' </summary>
        Public ReadOnly Property ImpSosQ69Cod1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ69Cod1Column), dt760_032.ImpSosQ69Cod1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ62Saldo and ImpSosQ62IAcc further down are separate columns, so writing one never
        ''' changes the other.
        ''' </summary>
        Public Property ImpSosQ62Saldo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoColumn), dt760_032.ImpSosQ62SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Only ImpSosQ62SaldoColumn is written. No other amount in the row is recomputed
                ' by this setter.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62SaldoColumn), Value, dt760_032.ImpSosQ62SaldoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling row.ImpSosQ62Saldo(False) gives the same result as reading row.ImpSosQ62Saldo
        ''' with no argument.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoColumn), dt760_032.ImpSosQ62SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the Q62 pair, ImpSosQ43Saldo and ImpSosQ43IAcc hold independent values in their own
        ''' columns.
        ''' </summary>
        Public Property ImpSosQ43Saldo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43SaldoColumn), dt760_032.ImpSosQ43SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the current cell, the new value and the column name. The cell
                ' expression is the same one the getter reads, so a write and a following read
                ' refer to the same column.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ43SaldoColumn), Value, dt760_032.ImpSosQ43SaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ43Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged. Nothing in this getter inspects it or changes
                ' the value that GetFieldDec returns.
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43SaldoColumn), dt760_032.ImpSosQ43SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosNoleggio keeps the same getter, setter and flagged overload as the Q-numbered
        ''' amounts. It adds no check of its own on the value.
        ''' </summary>
        Public Property ImpSosNoleggio As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosNoleggioColumn), dt760_032.ImpSosNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No range check happens here, so a negative or zero Decimal is handed to SetField
                ' as it is.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosNoleggioColumn), Value, dt760_032.ImpSosNoleggioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No setter exists on this overload, so code such as row.ImpSosNoleggio(True) = 1 is
        ''' rejected by the compiler.
        ''' </summary>
        Public ReadOnly Property ImpSosNoleggio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosNoleggioColumn), dt760_032.ImpSosNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiconosciQ92IRata and AffrancaQ93IRata follow the same pattern even though their names
        ''' do not start with ImpSos. Nothing here links the two values.
        ''' </summary>
        Public Property RiconosciQ92IRata As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RiconosciQ92IRataColumn), dt760_032.RiconosciQ92IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning RiconosciQ92IRata leaves AffrancaQ93IRata untouched. Each setter
                ' writes only its own column.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.RiconosciQ92IRataColumn), Value, dt760_032.RiconosciQ92IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiconosciQ92IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RiconosciQ92IRataColumn), dt760_032.RiconosciQ92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AffrancaQ93IRata has its own column object in dt760_032, and all three accessors below
        ''' refer to it.
        ''' </summary>
        Public Property AffrancaQ93IRata As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AffrancaQ93IRataColumn), dt760_032.AffrancaQ93IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.AffrancaQ93IRataColumn), Value, dt760_032.AffrancaQ93IRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only form returns the same stored amount as AffrancaQ93IRata. Only the flag
        ''' passed to GetFieldDec can differ.
        ''' </summary>
        Public ReadOnly Property AffrancaQ93IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AffrancaQ93IRataColumn), dt760_032.AffrancaQ93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ96 and ImpSosQ97 are separate columns, and each pair refers only to its own
        ''' column object.
        ''' </summary>
        Public Property ImpSosQ96 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ96Column), dt760_032.ImpSosQ96Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ96Column), Value, dt760_032.ImpSosQ96Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpSosQ96(True) and ImpSosQ96(False) read the same stored value. GetFieldDec alone
        ''' decides whether the flag changes the result.
        ''' </summary>
        Public ReadOnly Property ImpSosQ96(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ96Column), dt760_032.ImpSosQ96Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, the setter and the flagged overload all name ImpSosQ97Column. Keep them
        ''' matched if the column changes.
        ''' </summary>
        Public Property ImpSosQ97 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ97Column), dt760_032.ImpSosQ97Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing ImpSosQ97 does not touch ImpSosQ96, even though the two names differ by
                ' one digit.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ97Column), Value, dt760_032.ImpSosQ97Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ97(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ97Column), dt760_032.ImpSosQ97Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ101c1 and ImpSosQ101c2 share a prefix but are stored in two columns, so each one
        ''' has to be set on its own.
        ''' </summary>
        Public Property ImpSosQ101c1 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c1Column), dt760_032.ImpSosQ101c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This setter writes only ImpSosQ101c1Column. Setting c1 leaves c2 at whatever it
                ' held before.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ101c1Column), Value, dt760_032.ImpSosQ101c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ101c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c1Column), dt760_032.ImpSosQ101c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second of the two Q101 amounts. Its accessors use ImpSosQ101c2Column
        ''' throughout.
        ''' </summary>
        Public Property ImpSosQ101c2 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c2Column), dt760_032.ImpSosQ101c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ101c2Column), Value, dt760_032.ImpSosQ101c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the c1 overload, the flag is passed straight through and the same cell is read.
        ''' </summary>
        Public ReadOnly Property ImpSosQ101c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ101c2Column), dt760_032.ImpSosQ101c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ105 and ImpSosQ106 are independent columns with identical accessor code apart
        ''' from the column object.
        ''' </summary>
        Public Property ImpSosQ105 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ105Column), dt760_032.ImpSosQ105Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ105Column), Value, dt760_032.ImpSosQ105Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The result comes from the same cell as the writable ImpSosQ105. Only the flag reaches
        ''' GetFieldDec differently.
        ''' </summary>
        Public ReadOnly Property ImpSosQ105(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ105Column), dt760_032.ImpSosQ105Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ106 repeats the pattern. Renaming its column in the table is picked up through
        ''' ColumnName, with no literal to edit.
        ''' </summary>
        Public Property ImpSosQ106 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ106Column), dt760_032.ImpSosQ106Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ106Column), Value, dt760_032.ImpSosQ106Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ106(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ106Column), dt760_032.ImpSosQ106Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosT10 is read and written in exactly the same way as the Q-numbered amounts.
        ''' </summary>
        Public Property ImpSosT10 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT10Column), dt760_032.ImpSosT10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal assigned here goes through the shared SetField path, like every other
                ' amount in this row.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosT10Column), Value, dt760_032.ImpSosT10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosT10Column), dt760_032.ImpSosT10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ62IAcc is the second member of the Q62 group and is stored apart from
        ''' ImpSosQ62Saldo above.
        ''' </summary>
        Public Property ImpSosQ62IAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccColumn), dt760_032.ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62IAccColumn), Value, dt760_032.ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads ImpSosQ62IAccColumn, not the Saldo column, even though both names
        ''' begin with ImpSosQ62.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccColumn), dt760_032.ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ43IAcc is the counterpart of ImpSosQ43Saldo, kept in its own column with its own
        ''' accessors.
        ''' </summary>
        Public Property ImpSosQ43IAcc As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43IAccColumn), dt760_032.ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ43IAccColumn), Value, dt760_032.ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of ImpSosQ43IAcc follows the same rule: False matches the plain getter.
        ''' </summary>
        Public ReadOnly Property ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ43IAccColumn), dt760_032.ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EccVersVS is the last amount in this row and is handled exactly like the others, so the
        ''' summary at the top of the class applies here too.
        ''' </summary>
        Public Property EccVersVS As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.EccVersVSColumn), dt760_032.EccVersVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter writes only EccVersVSColumn. Nothing in this partial class derives
                ' this amount from the others.
                Me.SetField(Of Decimal)(Me(Me.dt760_032.EccVersVSColumn), Value, dt760_032.EccVersVSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The result is whatever GetFieldDec returns for the given flag. For False it
                ' equals reading EccVersVS with no argument.
                Return Me.GetFieldDec(Me(Me.dt760_032.EccVersVSColumn), dt760_032.EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
