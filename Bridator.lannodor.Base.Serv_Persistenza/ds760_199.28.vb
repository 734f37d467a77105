Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '---------------------------------
        Public Property Filler07() As Short
            Get
                ' Both the getter and the setter pass the cell from Me(column) together with that
                ' same column's name. Each property must name one column in both places, because a
                ' mismatch would read one field and write another without raising any error.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.Filler07Column), Me.dt760_199.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is typed Short. A wider integer argument is a compile error under Option
                ' Strict On. With Option Strict Off it throws OverflowException before this line
                ' runs if it falls outside -32768 to 32767.
                MyBase.SetField(Me(Me.dt760_199.Filler07Column), Value, Me.dt760_199.Filler07Column.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property S116_SocNonOp() As Short
            Get
                ' The row indexer Me(column) is evaluated before GetFieldShort is entered, so the
                ' base method receives the stored cell value plus a name string, not the column
                ' object itself; any conversion of that value to Short happens inside
                ' GetFieldShort.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.S116_SocNonOpColumn), Me.dt760_199.S116_SocNonOpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Me(column) is passed as the first argument beside Value. If SetField declares
                ' that parameter ByRef, Visual Basic copies the result back through the row
                ' indexer after the call returns, which is how an assignment here can land in the
                ' cell.
                MyBase.SetField(Me(Me.dt760_199.S116_SocNonOpColumn), Value, Me.dt760_199.S116_SocNonOpColumn.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property Filler08() As Short
            Get
                ' Filler08 is read exactly like the named Short fields. Nothing in this getter
                ' treats filler columns differently, so any special handling would have to come
                ' from GetFieldShort or from the column itself.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.Filler08Column), Me.dt760_199.Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Writing Filler08 uses the same SetField call shape as every other setter in this
                ' row, so a change to that base signature means the same edit in every setter
                ' here.
                MyBase.SetField(Me(Me.dt760_199.Filler08Column), Value, Me.dt760_199.Filler08Column.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property S116_Irap() As Short
            Get
                ' S116_Irap, like the other S116 and Filler properties, has no bolNegative
                ' overload. Only the Long amounts from S117 onward offer that read option.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.S116_IrapColumn), Me.dt760_199.S116_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example: row.S116_Irap = 5 compiles even under Option Strict On, because the
                ' Integer constant 5 fits in Short and narrows implicitly. A constant such as
                ' 40000 is rejected at compile time instead.
                MyBase.SetField(Me(Me.dt760_199.S116_IrapColumn), Value, Me.dt760_199.S116_IrapColumn.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property S116_IVA() As Short
            Get
                ' The getter keeps no cached copy of its own. Two reads of S116_IVA with no
                ' assignment between them each return whatever GetFieldShort yields for the same
                ' cell.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.S116_IVAColumn), Me.dt760_199.S116_IVAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' There is no guard or comparison before SetField, so writing the value already
                ' stored still makes the call. Whether that marks the row as changed is left to
                ' SetField.
                MyBase.SetField(Me(Me.dt760_199.S116_IVAColumn), Value, Me.dt760_199.S116_IVAColumn.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property S116_CasiPar() As Short
            Get
                ' S116_CasiPar is the last Short property. Every property after it is Long and
                ' comes as a pair: a read-write property and a read-only overload taking
                ' bolNegative.
                Return MyBase.GetFieldShort(Me(Me.dt760_199.S116_CasiParColumn), Me.dt760_199.S116_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter does no range check of its own beyond the Short type. Any Short the
                ' caller holds reaches SetField, including negative numbers and zero.
                MyBase.SetField(Me(Me.dt760_199.S116_CasiParColumn), Value, Me.dt760_199.S116_CasiParColumn.ColumnName)
            End Set
        End Property

        '---------------------------------
        Public Property S117_c1() As Long
            Get
                ' The parameterless getter passes False for the negative option. So S117_c1 and
                ' S117_c1(False) always return the same value, and the same holds for every Long
                ' field in this row.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S117_c1Column), Me.dt760_199.S117_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no negative option, so the value goes to the base class as
                ' given. Only reading can ask for the negative handling.
                MyBase.SetField(Me(Me.dt760_199.S117_c1Column), Value, Me.dt760_199.S117_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a read-only overload selected by bridator Boolean argument, and Visual Basic tells it
        ''' apart from the parameterless property by argument count. It has no setter, so
        ''' assignments always go through the parameterless S117_c1.
        ''' </summary>
        Public ReadOnly Property S117_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is that the caller's
                ' bolNegative is forwarded instead of the fixed False. Any change to the column or
                ' name here has to be mirrored there.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S117_c1Column), Me.dt760_199.S117_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S117_c4() As Long
            Get
                ' Example: row.S117_c4 and row.S117_c4(False) make the identical call, so they
                ' cannot disagree. Only row.S117_c4(True) can return something different, and only
                ' through what GetFieldlong does with that flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S117_c4Column), Me.dt760_199.S117_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a 64-bit Long, so Short and Integer arguments widen with no check. Only
                ' Single, Double or Decimal arguments can fail conversion before the setter runs,
                ' and only when Option Strict is Off.
                MyBase.SetField(Me(Me.dt760_199.S117_c4Column), Value, Me.dt760_199.S117_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, a statement such as row.S117_c4(True) = 10 is a
        ''' compile error. Callers that need to store a value must drop the argument.
        ''' </summary>
        Public ReadOnly Property S117_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded exactly as given, with no default, so both True and
                ' False reach GetFieldlong from this getter.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S117_c4Column), Me.dt760_199.S117_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S118_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S118_c1Column), Me.dt760_199.S118_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Example: row.S118_c1 = row.S118_c1(True) stores the value that the True read
                ' produced, which need not match what the cell held before. A round trip that must
                ' leave the cell unchanged therefore uses the parameterless read.
                MyBase.SetField(Me(Me.dt760_199.S118_c1Column), Value, Me.dt760_199.S118_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic binds a call to this overload when exactly one argument is supplied. Under
        ''' Option Strict Off, S118_c1(1) also binds here with 1 converted to True, while under
        ''' Option Strict On that Integer argument is a compile error.
        ''' </summary>
        Public ReadOnly Property S118_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S118_c1Column), Me.dt760_199.S118_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S118_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S118_c4Column), Me.dt760_199.S118_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Long literal beyond the Integer range, such as 3000000000, is accepted here
                ' because Value is Long. The same number assigned to one of the Short properties
                ' above does not compile.
                MyBase.SetField(Me(Me.dt760_199.S118_c4Column), Value, Me.dt760_199.S118_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S118_c4Column), Me.dt760_199.S118_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S119_c1() As Long
            Get
                ' S119_c1 to S122_c4 repeat the c1 and c4 pair for each section, and each pair
                ' names its own two columns. A copied property left pointing at the previous
                ' section's column would still compile, and the two properties would then share
                ' one cell.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S119_c1Column), Me.dt760_199.S119_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S119_c1Column), Value, Me.dt760_199.S119_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S119_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S119_c1Column), Me.dt760_199.S119_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S119_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S119_c4Column), Me.dt760_199.S119_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S119_c4Column), Value, Me.dt760_199.S119_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S119_c4Column), Me.dt760_199.S119_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S120_c1() As Long
            Get
                ' Nothing in this getter checks the cell for an empty value before calling
                ' GetFieldlong. How an empty cell becomes a Long, or whether it raises an error,
                ' is decided by the base method.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S120_c1Column), Me.dt760_199.S120_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S120_c1Column), Value, Me.dt760_199.S120_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S120_c1Column), Me.dt760_199.S120_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S120_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S120_c4Column), Me.dt760_199.S120_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S120_c4Column), Value, Me.dt760_199.S120_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S120_c4Column), Me.dt760_199.S120_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S121_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S121_c1Column), Me.dt760_199.S121_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S121_c1Column), Value, Me.dt760_199.S121_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S121_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S121_c1Column), Me.dt760_199.S121_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S121_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S121_c4Column), Me.dt760_199.S121_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S121_c4Column), Value, Me.dt760_199.S121_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S121_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S121_c4Column), Me.dt760_199.S121_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S122_c1() As Long
            Get
                ' The result is returned directly, with no sign change or scaling in this class.
                ' Any adjustment tied to bolNegative lives in GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S122_c1Column), Me.dt760_199.S122_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S122_c1Column), Value, Me.dt760_199.S122_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S122_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S122_c1Column), Me.dt760_199.S122_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S122_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S122_c4Column), Me.dt760_199.S122_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S122_c4Column), Value, Me.dt760_199.S122_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S122_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S122_c4Column), Me.dt760_199.S122_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S123_c2() As Long
            Get
                ' The S123 group names its columns c2, c3 and c5 rather than c1 and c4. A property
                ' copied from S122 therefore needs its column suffix renamed as well as its
                ' section number.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c2Column), Me.dt760_199.S123_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S123_c2Column), Value, Me.dt760_199.S123_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S123_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c2Column), Me.dt760_199.S123_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S123_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c3Column), Me.dt760_199.S123_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S123_c3Column), Value, Me.dt760_199.S123_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S123_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c3Column), Me.dt760_199.S123_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S123_c5() As Long
            Get
                ' S123_c5 ends the S123 group. Like every Long getter here, it reads through
                ' GetFieldlong with the fixed False option.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c5Column), Me.dt760_199.S123_c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_199.S123_c5Column), Value, Me.dt760_199.S123_c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S123_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S123_c5Column), Me.dt760_199.S123_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        '---------------------------------
        Public Property S124Agev() As Long
            Get
                ' S124Agev does not follow the Sxxx_cN naming, but it is read the same way, with
                ' the fixed False option passed to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S124AgevColumn), Me.dt760_199.S124AgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path matches the other Long setters. Value goes to SetField unchanged,
                ' together with the current cell and the column name.
                MyBase.SetField(Me(Me.dt760_199.S124AgevColumn), Value, Me.dt760_199.S124AgevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S124Agev uses the same getter, overload and setter pattern as the S117 to S123 amounts,
        ''' so it needs the same care: all three must target S124AgevColumn.
        ''' </summary>
        Public ReadOnly Property S124Agev(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter is the last member of the row class. A new amount column needs this
                ' same three-part pattern repeated, and dt760_199 must expose the matching column
                ' property for the code to compile.
                Return MyBase.GetFieldlong(Me(Me.dt760_199.S124AgevColumn), Me.dt760_199.S124AgevColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
