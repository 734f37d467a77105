Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each field comes as a pair over the same column. The read/write property always passes
        ''' False for bolNegative, and the read-only overload passes the caller's choice. A value
        ''' written here is what both forms then read.
        ''' </summary>
        Public Property Q43AlloggiSoc() As Long
            Get
                ' Me(column) is the DataRow indexer, so GetFieldlong receives the value now stored
                ' in this row's cell as an Object. It also gets the column's name, and it alone
                ' turns that Object into the Long returned here, including whatever it does with
                ' an empty cell.
                Return GetFieldlong(Me(dt760_029.Q43AlloggiSocColumn), dt760_029.Q43AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell's present value goes in ahead of the new one, so SetField sees old
                ' value, new value and column name in a single call. Whatever SetField leaves in
                ' the column is what the getter above then reads back.
                SetField(Me(dt760_029.Q43AlloggiSocColumn), Value _
                , dt760_029.Q43AlloggiSocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells the two Q43AlloggiSoc forms apart by their arguments. row.Q43AlloggiSoc reaches
        ''' the read/write property and row.Q43AlloggiSoc(True) reaches this one. Being ReadOnly,
        ''' this form cannot be assigned to, so every write goes through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property Q43AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                ' This differs from the getter above only in its third argument. With bolNegative
                ' set to False, both forms make the same call on the same cell and so return the
                ' same result.
                Return GetFieldlong(Me(dt760_029.Q43AlloggiSocColumn), dt760_029.Q43AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property names its column twice: once as the column object and once through
        ''' ColumnName. When a pair is copied for a new column, every reference in the getter,
        ''' setter and overload must change together, or the name passed would not match the cell
        ''' being read or written.
        ''' </summary>
        Public Property Q43AltriCre() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43AltriCreColumn), dt760_029.Q43AltriCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter here, this passes a Long value, so a caller holding an Integer
                ' converts to it by widening with no explicit cast, even under Option Strict.
                SetField(Me(dt760_029.Q43AltriCreColumn), Value _
                , dt760_029.Q43AltriCreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.Q43AltriCre(True) and row.Q43AltriCre read the same cell. Any
        ''' difference between their results comes only from how GetFieldlong treats the flag.
        ''' </summary>
        Public ReadOnly Property Q43AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43AltriCreColumn), dt760_029.Q43AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q43c15 through Q43c18 repeat the Long pattern one column at a time. In the code shown,
        ''' each reads and writes only its own column.
        ''' </summary>
        Public Property Q43c15() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c15Column), dt760_029.Q43c15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c15Column), Value _
                , dt760_029.Q43c15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43c15(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is handed on untouched. This overload makes no decision of its
                ' own.
                Return GetFieldlong(Me(dt760_029.Q43c15Column), dt760_029.Q43c15Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q43c16() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c16Column), dt760_029.Q43c16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c16Column), Value _
                , dt760_029.Q43c16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43c16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c16Column), dt760_029.Q43c16Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q43c17 follows the same shape as Q43c15 and Q43c16, including the overload taking the
        ''' caller's flag.
        ''' </summary>
        Public Property Q43c17() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c17Column), dt760_029.Q43c17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c17Column), Value _
                , dt760_029.Q43c17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43c17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c17Column), dt760_029.Q43c17Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q43c18() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c18Column), dt760_029.Q43c18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c18Column), Value _
                , dt760_029.Q43c18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last whole-number overload before the Decimal block, and it is built the
        ''' same way as the ones above.
        ''' </summary>
        Public ReadOnly Property Q43c18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c18Column), dt760_029.Q43c18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here through Q43IIAccVer the fields are amounts held as Decimal and read with
        ''' GetFieldDec rather than as whole numbers. The same False default for bolNegative
        ''' applies.
        ''' </summary>
        Public Property Q43IAccDov() As Decimal
            Get
                ' GetFieldDec takes the same three arguments as GetFieldlong, but its result is a
                ' Decimal. An amount such as 12.50 can therefore keep its fraction, which the Long
                ' fields cannot hold.
                Return GetFieldDec(Me(dt760_029.Q43IAccDovColumn), dt760_029.Q43IAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a Decimal, so a caller may pass a Long here by implicit widening.
                ' Reading this amount into a Long variable, by contrast, needs an explicit
                ' conversion such as CLng under Option Strict, and that conversion rounds away the
                ' fraction.
                SetField(Me(dt760_029.Q43IAccDovColumn), Value _
                , dt760_029.Q43IAccDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag reaches GetFieldDec exactly as given, the same way the Long overloads pass it
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q43IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IAccDovColumn), dt760_029.Q43IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q43IAccVer pairs with Q43IAccDov above: same type, same helpers, different column.
        ''' </summary>
        Public Property Q43IAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IAccVerColumn), dt760_029.Q43IAccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q43IAccVerColumn), Value _
                , dt760_029.Q43IAccVerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IAccVerColumn), dt760_029.Q43IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q43IIAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IIAccDovColumn), dt760_029.Q43IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q43IIAccDovColumn), Value _
                , dt760_029.Q43IIAccDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IIAccDovColumn), dt760_029.Q43IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q43IIAccVer is the last Decimal field. Its getter and setter refer to one column object,
        ''' and each must keep pointing at the same one.
        ''' </summary>
        Public Property Q43IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IIAccVerColumn), dt760_029.Q43IIAccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q43IIAccVerColumn), Value _
                , dt760_029.Q43IIAccVerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q43IIAccVerColumn), dt760_029.Q43IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here the fields are whole numbers read with GetFieldlong again.
        ''' </summary>
        Public Property Q43c19() As Long
            Get
                ' From here the whole-number helpers are used again. Mixing GetFieldDec into these
                ' getters would fail to compile under Option Strict, because a Decimal cannot
                ' narrow implicitly to Long.
                Return GetFieldlong(Me(dt760_029.Q43c19Column), dt760_029.Q43c19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c19Column), Value _
                , dt760_029.Q43c19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43c19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c19Column), dt760_029.Q43c19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q43c20 through Q43c22 continue the Long pattern in sequence after Q43c19.
        ''' </summary>
        Public Property Q43c20() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c20Column), dt760_029.Q43c20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c20Column), Value _
                , dt760_029.Q43c20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q43c20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c20Column), dt760_029.Q43c20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q43c21() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c21Column), dt760_029.Q43c21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c21Column), Value _
                , dt760_029.Q43c21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other overloads, the flag changes only what GetFieldlong is asked to do. The
        ''' stored value is not touched by a read.
        ''' </summary>
        Public ReadOnly Property Q43c21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c21Column), dt760_029.Q43c21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q43c22() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c22Column), dt760_029.Q43c22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q43c22Column), Value _
                , dt760_029.Q43c22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Q43 group ends here. The next field breaks the pair pattern.
        ''' </summary>
        Public ReadOnly Property Q43c22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q43c22Column), dt760_029.Q43c22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the one field with no bolNegative overload. Bridator getter uses GetFieldShort, which
        ''' takes no such flag.
        ''' </summary>
        Public Property ScaricaRQ() As Short
            Get
                ' GetFieldShort gets only the cell's value and column name. Every read of
                ' ScaricaRQ therefore takes this single path, whatever a caller might want for
                ' other fields.
                Return GetFieldShort(Me(dt760_029.ScaricaRQColumn), dt760_029.ScaricaRQColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring match of the value's text against "0|1". A Short's text
                ' never contains "|", so only 0 and 1 pass. For example, 2 gives "2", -1 gives
                ' "-1" and 10 gives "10", and none of these occurs in "0|1". Take care when
                ' widening the allowed set by editing the string: "0|1|12" would accept 2 as well
                ' as 12.
                If ("0|1".Contains(Value.ToString)) = False Then
                    ' A rejected value raises no exception. Instead, a modal message box blocks
                    ' the calling thread until it is dismissed, and the caller carries on unaware.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ScaricaRQ della tabella 760_029", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps bridator previous value. The
                    ' only way for a caller to learn whether the write was taken is to read the
                    ' property back.
                    Exit Property
                End If
                ' Only 0 and 1 reach this write.
                SetField(Me(dt760_029.ScaricaRQColumn), Value _
                , dt760_029.ScaricaRQColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Q44 group returns to the Long getter/setter pair with its bolNegative overload,
        ''' exactly as in the Q43 whole-number fields.
        ''' </summary>
        Public Property Q44c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c1Column), dt760_029.Q44c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Unlike the ScaricaRQ setter just above, this one applies no check to Value. Any
                ' Long, including a negative one, is passed straight to SetField.
                SetField(Me(dt760_029.Q44c1Column), Value _
                , dt760_029.Q44c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q44c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c1Column), dt760_029.Q44c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q44c2() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c2Column), dt760_029.Q44c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q44c2Column), Value _
                , dt760_029.Q44c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q44c2's overload behaves like every other flag overload. It is a read-only view over the
        ''' column its setter writes.
        ''' </summary>
        Public ReadOnly Property Q44c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c2Column), dt760_029.Q44c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q44c3() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c3Column), dt760_029.Q44c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q44c3Column), Value _
                , dt760_029.Q44c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the final flag overload in the class. Q44c4 below has none.
        ''' </summary>
        Public ReadOnly Property Q44c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q44c3Column), dt760_029.Q44c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q44c4 has only the read/write form, unlike the other numbered fields. Bridator reads
        ''' therefore always pass False for bolNegative.
        ''' </summary>
        Public Property Q44c4() As Long
            Get
                ' Since there is no overload taking a Boolean, a call written as row.Q44c4(True)
                ' finds no match and does not compile. Every read of this column gets False for
                ' bolNegative.
                Return GetFieldlong(Me(dt760_029.Q44c4Column), dt760_029.Q44c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This is the last setter in the row class. Like the other whole-number setters,
                ' it passes the cell's present value and the new value to SetField with no range
                ' check.
                SetField(Me(dt760_029.Q44c4Column), Value _
                , dt760_029.Q44c4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
