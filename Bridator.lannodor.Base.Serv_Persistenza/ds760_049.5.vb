' Exposes the columns of a typed data row as strongly typed properties, in one part of a dataset
' class declared across several partial blocks. Every accessor goes through helpers inherited from
' the framework row base: reads use GetFieldlong, GetFieldDec or GetFieldShort, and writes use
' SetField(Of T). Each helper receives the row's cell for a column object taken from dt760_049,
' plus that column's name. Most columns come as a pair: a read/write property whose getter passes
' False as the sign argument, and a read-only overload that passes the caller's bolNegative
' through unchanged. Long columns use GetFieldlong, the four IAcc/IIAcc columns use GetFieldDec,
' and IR24Flag uses GetFieldShort with no sign argument.
Partial Public Class ds760_049
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_049Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' OneriFinPrec is offered here only as a read-only accessor that requires bolNegative,
        ''' unlike the columns below that also have a parameterless read/write form.
        ''' </summary>
        Public ReadOnly Property OneriFinPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell (Me indexed by the column object) and the name string both come from
                ' the same dt760_049 column, so the two arguments handed to the helper always
                ' describe one column.
                Return GetFieldlong(Me(dt760_049.OneriFinPrecColumn), dt760_049.OneriFinPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB overloads properties by parameter list, so row.SaldoIrapPrec resolves to this
        ''' read/write form and row.SaldoIrapPrec(True) to the read-only overload below; only this
        ''' form can be assigned to.
        ''' </summary>
        Public Property SaldoIrapPrec() As Long
            Get
                ' The fixed False makes the plain getter read exactly as the overload does when
                ' called with bolNegative = False.
                Return GetFieldlong(Me(dt760_049.SaldoIrapPrecColumn), dt760_049.SaldoIrapPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag; it hands SetField the current cell, the new value
                ' and the column name, and leaves the update of the cell to that inherited helper.
                SetField(Of Long)(Me(dt760_049.SaldoIrapPrecColumn), Value, dt760_049.SaldoIrapPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning through this overload does not compile, so code that reads with a chosen sign
        ''' must still write through the parameterless property.
        ''' </summary>
        Public ReadOnly Property SaldoIrapPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.SaldoIrapPrecColumn), dt760_049.SaldoIrapPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriFinPrecBis is a separate column from OneriFinPrec and, unlike it, has a read/write
        ''' parameterless form.
        ''' </summary>
        Public Property OneriFinPrecBis() As Long
            Get
                Return GetFieldlong(Me(dt760_049.OneriFinPrecBisColumn), dt760_049.OneriFinPrecBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.OneriFinPrecBisColumn), Value, dt760_049.OneriFinPrecBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneriFinPrecBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.OneriFinPrecBisColumn), dt760_049.OneriFinPrecBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostiPrec and CostiPrecBis are two separate Long columns; changing one leaves the other
        ''' untouched.
        ''' </summary>
        Public Property CostiPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_049.CostiPrecColumn), dt760_049.CostiPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.CostiPrecColumn), Value, dt760_049.CostiPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The getter passes the caller's flag straight to GetFieldlong, so
                ' CostiPrec(False) and CostiPrec return the same result.
                Return GetFieldlong(Me(dt760_049.CostiPrecColumn), dt760_049.CostiPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiPrecBis() As Long
            Get
                Return GetFieldlong(Me(dt760_049.CostiPrecBisColumn), dt760_049.CostiPrecBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.CostiPrecBisColumn), Value, dt760_049.CostiPrecBisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiPrecBis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.CostiPrecBisColumn), dt760_049.CostiPrecBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The IR20 to IR25 columns all follow the same Long pattern: a read/write property plus a
        ''' sign-taking read-only overload, each bound to its own dt760_049 column.
        ''' </summary>
        Public Property IR20() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR20Column), dt760_049.IR20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR20Column), Value, dt760_049.IR20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR20Column), dt760_049.IR20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR21() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR21Column), dt760_049.IR21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR21Column), Value, dt760_049.IR21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR21Column), dt760_049.IR21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For example, row.IR22c3 = 1500 calls SetField(Of Long) with the IR22c3 cell, 1500 and
        ''' the name "IR22c3"-column's ColumnName; a later row.IR22c3 reads back through
        ''' GetFieldlong with False.
        ''' </summary>
        Public Property IR22c3() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR22c3Column), dt760_049.IR22c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR22c3Column), Value, dt760_049.IR22c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR22c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR22c3Column), dt760_049.IR22c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IR22c4 has its own column, distinct from IR22c3, so writing one never changes the other.
        ''' </summary>
        Public Property IR22c4() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR22c4Column), dt760_049.IR22c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR22c4Column), Value, dt760_049.IR22c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR22c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR22c4Column), dt760_049.IR22c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, IR24Flag is a Short, is read with GetFieldShort (which takes no
        ''' sign argument) and has no bolNegative overload.
        ''' </summary>
        Public Property IR24Flag() As Short
            Get
                Return GetFieldShort(Me(dt760_049.IR24FlagColumn), dt760_049.IR24FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(dt760_049.IR24FlagColumn), Value, dt760_049.IR24FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IR23Man and IR23 are bound to different columns, so setting one does not update the
        ''' other; any link between them lives outside this row class.
        ''' </summary>
        Public Property IR23Man() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR23ManColumn), dt760_049.IR23ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR23ManColumn), Value, dt760_049.IR23ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR23Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR23ManColumn), dt760_049.IR23ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IR23 follows the same getter/setter/overload pattern as IR23Man, but through IR23Column.
        ''' </summary>
        Public Property IR23() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR23Column), dt760_049.IR23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR23Column), Value, dt760_049.IR23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR23Column), dt760_049.IR23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IR24 is a Long column separate from the Short column IR24Flag above.
        ''' </summary>
        Public Property IR24() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR24Column), dt760_049.IR24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR24Column), Value, dt760_049.IR24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR24Column), dt760_049.IR24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR25() As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR25Column), dt760_049.IR25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.IR25Column), Value, dt760_049.IR25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.IR25Column), dt760_049.IR25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiffZFU uses the standard Long pair; its plain getter reads with False, and its overload
        ''' reads with the caller's flag.
        ''' </summary>
        Public Property DiffZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_049.DiffZFUColumn), dt760_049.DiffZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.DiffZFUColumn), Value, dt760_049.DiffZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.DiffZFUColumn), dt760_049.DiffZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreRivAttiRec is the last Long column in this block; the Decimal columns that follow
        ''' switch helpers.
        ''' </summary>
        Public Property CreRivAttiRec() As Long
            Get
                Return GetFieldlong(Me(dt760_049.CreRivAttiRecColumn), dt760_049.CreRivAttiRecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_049.CreRivAttiRecColumn), Value, dt760_049.CreRivAttiRecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreRivAttiRec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_049.CreRivAttiRecColumn), dt760_049.CreRivAttiRecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Decimal columns read through GetFieldDec instead of GetFieldlong, so the value stays
        ''' Decimal end to end with no conversion to Long.
        ''' </summary>
        Public Property IAccDovIR() As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IAccDovIRColumn), dt760_049.IAccDovIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The SetField type argument matches the Decimal property type, so the value
                ' reaches the column with bridator fractional part.
                SetField(Of Decimal)(Me(dt760_049.IAccDovIRColumn), Value, dt760_049.IAccDovIRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The sign-taking Decimal reader mirrors the Long ones: same column and name, with
        ''' bolNegative passed on to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IAccDovIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IAccDovIRColumn), dt760_049.IAccDovIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IAccVerIR and IAccDovIR are independent Decimal columns, each with its own setter and
        ''' sign-taking overload.
        ''' </summary>
        Public Property IAccVerIR() As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IAccVerIRColumn), dt760_049.IAccVerIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_049.IAccVerIRColumn), Value, dt760_049.IAccVerIRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IAccVerIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IAccVerIRColumn), dt760_049.IAccVerIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IIAccDovIR is bound to IIAccDovIRColumn, distinct from IAccDovIRColumn, so the first and
        ''' second columns never share storage.
        ''' </summary>
        Public Property IIAccDovIR() As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IIAccDovIRColumn), dt760_049.IIAccDovIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Of Decimal)(Me(dt760_049.IIAccDovIRColumn), Value, dt760_049.IIAccDovIRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIAccDovIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IIAccDovIRColumn), dt760_049.IIAccDovIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second-advance pair mirrors the first: IIAccVerIR and IIAccDovIR are separate
        ''' Decimal columns, each with bridator own sign-selecting reader.
        ''' </summary>
        Public Property IIAccVerIR() As Decimal
            Get
                ' The getter passes False, matching every other parameterless getter in this
                ' class.
                Return GetFieldDec(Me(dt760_049.IIAccVerIRColumn), dt760_049.IIAccVerIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The type argument Decimal matches the property type, so the value passes to
                ' SetField without narrowing.
                SetField(Of Decimal)(Me(dt760_049.IIAccVerIRColumn), Value, dt760_049.IIAccVerIRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last sign-taking overload here; callers reach it as row.IIAccVerIR(True) or
        ''' row.IIAccVerIR(False).
        ''' </summary>
        Public ReadOnly Property IIAccVerIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_049.IIAccVerIRColumn), dt760_049.IIAccVerIRColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
