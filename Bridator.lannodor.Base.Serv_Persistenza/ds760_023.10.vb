' Gives typed read and write access to the columns of one row, grouped as Q91, Q92, Q93 and Q94.
' Every accessor gets its column object from dt760_023, indexes the row with it and passes the raw
' value and the column name to a base helper: GetFieldlong, GetFieldDec or GetFieldShort to read,
' and SetField to write. Most amounts come as a pair: a read-write property whose getter passes
' False as the sign flag, and a read-only overload that forwards the caller's bolNegative. The row
' keeps no fields of its own, so every value lives in the underlying row.
Partial Public Class ds760_023
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_023Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only accessor that takes the sign flag. It hands the column's current value, its
        ''' name and bolNegative to GetFieldlong, so the effect of the flag is decided entirely by
        ''' that helper.
        ''' </summary>
        Public ReadOnly Property Q91Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q91ImponibileColumn), dt760_023.Q91ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write form of Q91Imposta. Its getter is fixed to False, so a caller that needs the
        ''' other sign treatment must read through the overload that takes bolNegative.
        ''' </summary>
        Public Property Q91Imposta As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q91ImpostaColumn), dt760_023.Q91ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag and hands Value to SetField with bridator sign as given,
                ' so this property sets no limit on the sign itself.
                SetField(Me(dt760_023.Q91ImpostaColumn), Value, dt760_023.Q91ImpostaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of Q91Imposta keyed by the flag. It has no setter, so writes always go through
        ''' the parameterless property above; both forms address the same column.
        ''' </summary>
        Public ReadOnly Property Q91Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q91ImpostaColumn), dt760_023.Q91ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First member of the Q92 group, a Long read with False. Values written here come back
        ''' through either getter of the pair, differing only in the flag given to GetFieldlong.
        ''' </summary>
        Public Property Q92Imponibile As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q92ImponibileColumn), dt760_023.Q92ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q92ImponibileColumn), Value, dt760_023.Q92ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q92Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q92ImponibileColumn), dt760_023.Q92ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Count field of the Q92 group, stored and returned as Short. GetFieldShort takes no sign
        ''' flag, so this property has no bolNegative overload. Values beyond the Short range (above
        ''' 32767) cannot be assigned.
        ''' </summary>
        Public Property Q92NumRata As Short
            Get
                Return GetFieldShort(Me(dt760_023.Q92NumRataColumn), dt760_023.Q92NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_023.Q92NumRataColumn), Value, dt760_023.Q92NumRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IRata is a Long, while IIRata through VIRata are Decimal. Copying between them needs a
        ''' conversion: CLng on a Decimal rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property Q92IRata As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q92IRataColumn), dt760_023.Q92IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q92IRataColumn), Value, dt760_023.Q92IRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of Q92IRata. Like the other overloads, it reads the same column as the
        ''' read-write property and adds no setter.
        ''' </summary>
        Public ReadOnly Property Q92IRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q92IRataColumn), dt760_023.Q92IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal counterpart of the pattern. GetFieldDec receives False here, and the result
        ''' keeps any fractional part instead of being cut to a whole number as the Long columns
        ''' are.
        ''' </summary>
        Public Property Q92IIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IIRataColumn), dt760_023.Q92IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q92IIRataColumn), Value, dt760_023.Q92IIRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec for the same column that Q92IIRata reads and writes.
        ''' </summary>
        Public ReadOnly Property Q92IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IIRataColumn), dt760_023.Q92IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Decimal pattern as Q92IIRata; only the column object differs.
        ''' </summary>
        Public Property Q92IIIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IIIRataColumn), dt760_023.Q92IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q92IIIRataColumn), Value, dt760_023.Q92IIIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q92IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IIIRataColumn), dt760_023.Q92IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Fourth Decimal column of the Q92 group, read with False and written through SetField by
        ''' column and name.
        ''' </summary>
        Public Property Q92IVRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IVRataColumn), dt760_023.Q92IVRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q92IVRataColumn), Value, dt760_023.Q92IVRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q92IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92IVRataColumn), dt760_023.Q92IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Fifth Decimal column of the Q92 group. Its getter and setter pass the same column object
        ''' and column name, so a mismatch between them cannot arise here.
        ''' </summary>
        Public Property Q92VRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92VRataColumn), dt760_023.Q92VRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q92VRataColumn), Value, dt760_023.Q92VRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for Q92VRata, reading through GetFieldDec with the caller's
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property Q92VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92VRataColumn), dt760_023.Q92VRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Decimal column of the Q92 group. Q92 thus holds one Long and five Decimal
        ''' instalment columns, IRata through VIRata.
        ''' </summary>
        Public Property Q92VIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92VIRataColumn), dt760_023.Q92VIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q92VIRataColumn), Value, dt760_023.Q92VIRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload closing the Q92 group; writes go only through the parameterless Q92VIRata.
        ''' </summary>
        Public ReadOnly Property Q92VIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q92VIRataColumn), dt760_023.Q92VIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Start of the Q93 group. It repeats the Q92 layout column for column and adds Q93Imposta,
        ''' so a change made to one group's types usually has to be mirrored in the other.
        ''' </summary>
        Public Property Q93Imponibile As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93ImponibileColumn), dt760_023.Q93ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q93ImponibileColumn), Value, dt760_023.Q93ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q93Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93ImponibileColumn), dt760_023.Q93ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column present in Q91 and Q93 but not in Q92. Its getter passes False, like every
        ''' other parameterless Long getter in this class.
        ''' </summary>
        Public Property Q93Imposta As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93ImpostaColumn), dt760_023.Q93ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q93ImpostaColumn), Value, dt760_023.Q93ImpostaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload of Q93Imposta, reading the same column as the read-write form.
        ''' </summary>
        Public ReadOnly Property Q93Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93ImpostaColumn), dt760_023.Q93ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short count column of Q93, read through GetFieldShort without a sign flag and therefore
        ''' without an overload, like Q92NumRata.
        ''' </summary>
        Public Property Q93NumRata As Short
            Get
                Return GetFieldShort(Me(dt760_023.Q93NumRataColumn), dt760_023.Q93NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_023.Q93NumRataColumn), Value, dt760_023.Q93NumRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long first instalment of Q93, typed like Q92IRata rather than like the Decimal columns
        ''' that follow it.
        ''' </summary>
        Public Property Q93IRata As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93IRataColumn), dt760_023.Q93IRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q93IRataColumn), Value, dt760_023.Q93IRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q93IRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q93IRataColumn), dt760_023.Q93IRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal column read with False. The paired overload below reads the same value with the
        ''' caller's flag.
        ''' </summary>
        Public Property Q93IIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IIRataColumn), dt760_023.Q93IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q93IIRataColumn), Value, dt760_023.Q93IIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q93IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IIRataColumn), dt760_023.Q93IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pattern as Q93IIRata, applied to the third instalment column.
        ''' </summary>
        Public Property Q93IIIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IIIRataColumn), dt760_023.Q93IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q93IIIRataColumn), Value, dt760_023.Q93IIIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q93IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IIIRataColumn), dt760_023.Q93IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Fourth Decimal column of Q93, using the same GetFieldDec and SetField pairing as its Q92
        ''' counterpart.
        ''' </summary>
        Public Property Q93IVRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IVRataColumn), dt760_023.Q93IVRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q93IVRataColumn), Value, dt760_023.Q93IVRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q93IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93IVRataColumn), dt760_023.Q93IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Fifth Decimal column of Q93; reads with False, and writes pass Value straight to
        ''' SetField.
        ''' </summary>
        Public Property Q93VRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93VRataColumn), dt760_023.Q93VRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q93VRataColumn), Value, dt760_023.Q93VRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q93VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93VRataColumn), dt760_023.Q93VRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Decimal column of the Q93 group, paired like the others with a read-only flag
        ''' overload.
        ''' </summary>
        Public Property Q93VIRata As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93VIRataColumn), dt760_023.Q93VIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q93VIRataColumn), Value, dt760_023.Q93VIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q93VIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q93VIRataColumn), dt760_023.Q93VIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q94ValNor is a single Long amount with the usual pair of accessors. As elsewhere,
        ''' bridator plain getter passes False and bridator overload passes the caller's flag.
        ''' </summary>
        Public Property Q94ValNor As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q94ValNorColumn), dt760_023.Q94ValNorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes the Long straight through SetField by column and name. The setter takes
                ' no flag, so any sign treatment applies only on reading.
                SetField(Me(dt760_023.Q94ValNorColumn), Value, dt760_023.Q94ValNorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Q94ValNor. It is the only way to read this column with bolNegative
        ''' set to True.
        ''' </summary>
        Public ReadOnly Property Q94ValNor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q94ValNorColumn), dt760_023.Q94ValNorColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
