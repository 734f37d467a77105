' Partial typed dataset whose nested row class wraps columns of the table reached through
' dt760_023 in typed properties. Each accessor looks up its DataColumn on that table and reads the
' row cell with Me(column). It then passes the cell and the column name to an inherited helper:
' GetFieldDec, GetFieldlong or GetFieldShort for reads, and SetField for writes. Most columns have
' two forms. A read/write property always passes False as the helper's flag, and a read-only
' overload passes the caller's bolNegative through unchanged, so X() and X(False) take the same
' path. The row class keeps no state of its own beyond the underlying DataRow.
Partial Public Class ds760_023

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_023Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Flagged reader for the Decimal column Q60_RataII. The Boolean becomes the third argument
        ''' of GetFieldDec, so it affects the result only through that helper.
        ''' </summary>
        Public ReadOnly Property Q60_RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataIIColumn), Me.dt760_023.Q60_RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read/write Decimal accessor. Its getter fixes the flag at False, so reading Q60_RataIII
        ''' gives the same value as reading Q60_RataIII(False).
        ''' </summary>
        Public Property Q60_RataIII() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataIIIColumn), Me.dt760_023.Q60_RataIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField takes the cell's current content, the new value and the column name, in
                ' that order. Every setter in this row class uses this argument order, so a new
                ' accessor should copy it exactly.
                SetField(Me(Me.dt760_023.Q60_RataIIIColumn), Value, Me.dt760_023.Q60_RataIIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload next to the parameterless property because their parameter lists
        ''' differ. Callers select it by supplying the flag, as in row.Q60_RataIII(True).
        ''' </summary>
        Public ReadOnly Property Q60_RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataIIIColumn), Me.dt760_023.Q60_RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the Decimal instalment columns beside it, this column is read with GetFieldlong
        ''' and written as Long. If bridator type changes, change the getter, the setter and the flagged
        ''' overload together so reads and writes keep one type.
        ''' </summary>
        Public Property Q60_RataI_2() As Long
            Get
                ' A caller holding a fractional amount must convert it before assigning it here.
                ' For example, CLng(12.5) gives 12 and CLng(13.5) gives 14, because VB rounds
                ' halves to the even integer.
                Return GetFieldlong(Me(Me.dt760_023.Q60_RataI_2Column), Me.dt760_023.Q60_RataI_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q60_RataI_2Column), Value, Me.dt760_023.Q60_RataI_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag to GetFieldlong on the same column the Long property above
        ''' reads with a fixed False.
        ''' </summary>
        Public ReadOnly Property Q60_RataI_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q60_RataI_2Column), Me.dt760_023.Q60_RataI_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column goes back to Decimal, like Q60_RataII and Q60_RataIII and unlike
        ''' Q60_RataI_2. Its property type therefore accepts fractional values without conversion.
        ''' </summary>
        Public Property Q60_RataII_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataII_2Column), Me.dt760_023.Q60_RataII_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_023.Q60_RataII_2Column), Value, Me.dt760_023.Q60_RataII_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged Decimal reader for Q60_RataII_2. Apart from the flag argument, its path through
        ''' GetFieldDec is the same as the parameterless getter's.
        ''' </summary>
        Public ReadOnly Property Q60_RataII_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataII_2Column), Me.dt760_023.Q60_RataII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-form shape as Q60_RataII_2, bound to the Q60_RataIII_2Column of dt760_023.
        ''' </summary>
        Public Property Q60_RataIII_2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataIII_2Column), Me.dt760_023.Q60_RataIII_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_023.Q60_RataIII_2Column), Value, Me.dt760_023.Q60_RataIII_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q60_RataIII_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_023.Q60_RataIII_2Column), Me.dt760_023.Q60_RataIII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumMod_XIX has no flag in either direction. GetFieldShort receives only the cell and the
        ''' column name, and there is no read-only overload taking bolNegative.
        ''' </summary>
        Public Property NumMod_XIX() As Short
            Get
                ' A Short holds -32768 to 32767. An Integer count such as 40000 overflows when it
                ' is converted with CShort, before the setter is even reached.
                Return GetFieldShort(Me(Me.dt760_023.NumMod_XIXColumn), Me.dt760_023.NumMod_XIXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_023.NumMod_XIXColumn), Value, Me.dt760_023.NumMod_XIXColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Starts the run of Long-typed columns. Each one pairs a read/write property with the flag
        ''' fixed at False and a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property Q69ImpCod1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q69ImpCod1Column), Me.dt760_023.Q69ImpCod1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q69ImpCod1Column), Value, Me.dt760_023.Q69ImpCod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q69ImpCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q69ImpCod1Column), Me.dt760_023.Q69ImpCod1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern. The getter and setter name the same ProventiNoleggioColumn twice
        ''' each, so renaming the column means changing every occurrence together.
        ''' </summary>
        Public Property ProventiNoleggio() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.ProventiNoleggioColumn), Me.dt760_023.ProventiNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.ProventiNoleggioColumn), Value, Me.dt760_023.ProventiNoleggioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProventiNoleggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.ProventiNoleggioColumn), Me.dt760_023.ProventiNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Writing ImpostaNoleggio updates only its own column. Nothing in this class links it to
        ''' ProventiNoleggio or recomputes either value.
        ''' </summary>
        Public Property ImpostaNoleggio() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.ImpostaNoleggioColumn), Me.dt760_023.ImpostaNoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.ImpostaNoleggioColumn), Value, Me.dt760_023.ImpostaNoleggioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpostaNoleggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.ImpostaNoleggioColumn), Me.dt760_023.ImpostaNoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Q86 to Q91 accessors come as Imponibile/Imposta pairs with identical structure. Each
        ''' property touches only its own column, and no code here derives one member of a pair from
        ''' the other.
        ''' </summary>
        Public Property Q86Imponibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q86ImponibileColumn), Me.dt760_023.Q86ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q86ImponibileColumn), Value, Me.dt760_023.Q86ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q86Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q86ImponibileColumn), Me.dt760_023.Q86ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assigning Q86Imposta leaves Q86Imponibile as it was. Any consistency between the two is
        ''' outside this class.
        ''' </summary>
        Public Property Q86Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q86ImpostaColumn), Me.dt760_023.Q86ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q86ImpostaColumn), Value, Me.dt760_023.Q86ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q86Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q86ImpostaColumn), Me.dt760_023.Q86ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q87 pair, same shape as Q86. Only the column names taken from dt760_023 differ.
        ''' </summary>
        Public Property Q87Imponibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q87ImponibileColumn), Me.dt760_023.Q87ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q87ImponibileColumn), Value, Me.dt760_023.Q87ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q87Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q87ImponibileColumn), Me.dt760_023.Q87ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q87Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q87ImpostaColumn), Me.dt760_023.Q87ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q87ImpostaColumn), Value, Me.dt760_023.Q87ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q87Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q87ImpostaColumn), Me.dt760_023.Q87ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q88 pair. A copy-and-paste edit here must update the column in the cell lookup and in
        ''' the ColumnName argument together, or the helper receives a name that does not match the
        ''' cell.
        ''' </summary>
        Public Property Q88Imponibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q88ImponibileColumn), Me.dt760_023.Q88ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q88ImponibileColumn), Value, Me.dt760_023.Q88ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q88Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q88ImponibileColumn), Me.dt760_023.Q88ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q88Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q88ImpostaColumn), Me.dt760_023.Q88ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q88ImpostaColumn), Value, Me.dt760_023.Q88ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q88Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q88ImpostaColumn), Me.dt760_023.Q88ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q89 pair, following the same Long read/write plus flagged-read layout.
        ''' </summary>
        Public Property Q89Imponibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q89ImponibileColumn), Me.dt760_023.Q89ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q89ImponibileColumn), Value, Me.dt760_023.Q89ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q89Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q89ImponibileColumn), Me.dt760_023.Q89ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q89Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q89ImpostaColumn), Me.dt760_023.Q89ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q89ImpostaColumn), Value, Me.dt760_023.Q89ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q89Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q89ImpostaColumn), Me.dt760_023.Q89ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q90 is the last pair declared with both the read/write and the flagged read-only form
        ''' for each of its two columns.
        ''' </summary>
        Public Property Q90Imponibile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q90ImponibileColumn), Me.dt760_023.Q90ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q90ImponibileColumn), Value, Me.dt760_023.Q90ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q90Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q90ImponibileColumn), Me.dt760_023.Q90ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q90Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q90ImpostaColumn), Me.dt760_023.Q90ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_023.Q90ImpostaColumn), Value, Me.dt760_023.Q90ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q90Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_023.Q90ImpostaColumn), Me.dt760_023.Q90ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q91Imponibile is declared here only as a read/write property, so bridator reads always pass
        ''' False for the flag.
        ''' </summary>
        Public Property Q91Imponibile() As Long
            Get
                ' The column is looked up again through dt760_023 on every access, so the row
                ' caches no column reference and always follows the table it belongs to.
                Return GetFieldlong(Me(Me.dt760_023.Q91ImponibileColumn), Me.dt760_023.Q91ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long, so callers holding a Decimal or a Double must convert it first.
                ' The setter itself checks no range before handing the value to SetField.
                SetField(Me(Me.dt760_023.Q91ImponibileColumn), Value, Me.dt760_023.Q91ImponibileColumn.ColumnName)
            End Set
        End Property

    End Class ' _760_023Row

End Class ' ds760_023
