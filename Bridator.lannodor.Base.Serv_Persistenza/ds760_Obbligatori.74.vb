Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Shadows hides every base member with the same name. Code that holds this row as a
        ''' DataRowBase therefore never reaches these accessors and needs the _760_032Row type.
        ''' </summary>
        Public Shadows ReadOnly Property Q17AS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' Q17AS_Rimb(True) or Q17AS_Rimb(False) is the only way to pass the flag for this
                ' column, because the read/write Q17AS_Rimb declared with it always passes False.
                ' The overload is ReadOnly, so a statement such as row.Q17AS_Rimb(True) = 5 does
                ' not compile. Writes must use the parameterless form.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_RimbColumn), Me.dt760_032.Q17AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amounts come in pairs: a parameterless property that reads and writes, and a read-only
        ''' overload that takes bolNegative. The plain getter passes False, so Q17AS_Comp and
        ''' Q17AS_Comp(False) return the same value. Only Q17AS_Comp(True) asks GetFieldlong for
        ''' sign handling.
        ''' </summary>
        Public Shadows Property Q17AS_Comp() As Long
            Get
                ' Me(column) uses the DataRow indexer, which returns the row's default version of
                ' the cell: the proposed value while an edit is open, otherwise the current one. A
                ' deleted row has no current version, so this read raises
                ' DeletedRowInaccessibleException before GetFieldlong is even called.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_CompColumn), Me.dt760_032.Q17AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and bridator ColumnName are passed together. When copying this
                ' pattern for a new field, take both from the same column of dt760_032.
                Me.SetField(Me(Me.dt760_032.Q17AS_CompColumn), Value, Me.dt760_032.Q17AS_CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload resolution picks this form only when an argument is supplied. A bare Q17AS_Comp
        ''' always resolves to the read/write property with the flag off.
        ''' </summary>
        Public Shadows ReadOnly Property Q17AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off a number converts to Boolean, so Q17AS_Comp(0) passes
                ' False, and Q17AS_Comp(1) or Q17AS_Comp(-1) passes True. Any nonzero number takes
                ' the same path as True inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_CompColumn), Me.dt760_032.Q17AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both Q17AS_Ecc forms read Q17AS_EccColumn. A value written through this property is what
        ''' Q17AS_Ecc(True) and Q17AS_Ecc(False) hand to GetFieldlong on the next read.
        ''' </summary>
        Public Shadows Property Q17AS_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_EccColumn), Me.dt760_032.Q17AS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is called without a type argument here, unlike the SetField(Of Long)
                ' calls in the setters from Q12S through Q17AS_Rimb. The compiler therefore picks
                ' the SetField overload, or infers its type argument, from the arguments given.
                Me.SetField(Me(Me.dt760_032.Q17AS_EccColumn), Value, Me.dt760_032.Q17AS_EccColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17AS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_EccColumn), Me.dt760_032.Q17AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q17AS_CredTra has no logic of its own: the getter reads Q17AS_CredTraColumn and hands
        ''' the cell on. Any rule applied to CredTra amounts lives in GetFieldlong or in the calling
        ''' code.
        ''' </summary>
        Public Shadows Property Q17AS_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_CredTraColumn), Me.dt760_032.Q17AS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q17AS_CredTraColumn), Value, Me.dt760_032.Q17AS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17AS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17AS_CredTraColumn), Me.dt760_032.Q17AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q17BS block repeats the Q17AS amounts and adds Deb. Each accessor names bridator column
        ''' three times in the getter and setter, so an edit that misses one would read one column
        ''' and write another.
        ''' </summary>
        Public Shadows Property Q17BS_Deb() As Long
            Get
                ' Each read goes back to the row rather than to a cached field. A change made
                ' through the setter, or directly through the DataRow indexer, shows up on the
                ' next Q17BS_Deb read.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_DebColumn), Me.dt760_032.Q17BS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value reaches SetField already as a Long. When a caller compiled with Option
                ' Strict Off assigns a Double, VB rounds it to even before this line runs: 12.5
                ' becomes 12, while 13.5 becomes 14.
                Me.SetField(Me(Me.dt760_032.Q17BS_DebColumn), Value, Me.dt760_032.Q17BS_DebColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17BS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_DebColumn), Me.dt760_032.Q17BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q17BS_Rimb mirrors Q17AS_Rimb but reads Q17BS_RimbColumn. Nothing links the two cells,
        ''' so setting one leaves the other as it was stored.
        ''' </summary>
        Public Shadows Property Q17BS_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_RimbColumn), Me.dt760_032.Q17BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q17BS_RimbColumn), Value, Me.dt760_032.Q17BS_RimbColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17BS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_RimbColumn), Me.dt760_032.Q17BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read assumes Q17BS_CompColumn belongs to the table that holds this row. The DataRow
        ''' indexer raises ArgumentException when it is given a column object from a different
        ''' table.
        ''' </summary>
        Public Shadows Property Q17BS_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_CompColumn), Me.dt760_032.Q17BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q17BS_CompColumn), Value, Me.dt760_032.Q17BS_CompColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_CompColumn), Me.dt760_032.Q17BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q17BS_Ecc matches Q17AS_Ecc in name only. Copying one into the other has to be done by
        ''' the caller, for example row.Q17BS_Ecc = row.Q17AS_Ecc.
        ''' </summary>
        Public Shadows Property Q17BS_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_EccColumn), Me.dt760_032.Q17BS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q17BS_EccColumn), Value, Me.dt760_032.Q17BS_EccColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17BS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_EccColumn), Me.dt760_032.Q17BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Shadows Property Q17BS_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_CredTraColumn), Me.dt760_032.Q17BS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q17BS_CredTraColumn), Value, Me.dt760_032.Q17BS_CredTraColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q17BS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q17BS_CredTraColumn), Me.dt760_032.Q17BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q18S block adds Cred and ImpDebito to the same scheme. Every amount is still a Long,
        ''' so assigned values must be whole numbers.
        ''' </summary>
        Public Shadows Property Q18S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_DebColumn), Me.dt760_032.Q18S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Decimal or Double assigned here from code compiled with Option Strict Off is
                ' converted to Long first. A value beyond Long.MaxValue,
                ' 9,223,372,036,854,775,807, raises OverflowException during that conversion, and
                ' SetField is never called.
                Me.SetField(Me(Me.dt760_032.Q18S_DebColumn), Value, Me.dt760_032.Q18S_DebColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_DebColumn), Me.dt760_032.Q18S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q18S_Cred and Q12S_Cred share the Cred suffix but read separate columns of dt760_032.
        ''' The numbered prefix alone decides which column an accessor uses.
        ''' </summary>
        Public Shadows Property Q18S_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CredColumn), Me.dt760_032.Q18S_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_CredColumn), Value, Me.dt760_032.Q18S_CredColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CredColumn), Me.dt760_032.Q18S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Shadows Property Q18S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_RimbColumn), Me.dt760_032.Q18S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_RimbColumn), Value, Me.dt760_032.Q18S_RimbColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_RimbColumn), Me.dt760_032.Q18S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Shadows Property Q18S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CompColumn), Me.dt760_032.Q18S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_CompColumn), Value, Me.dt760_032.Q18S_CompColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CompColumn), Me.dt760_032.Q18S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Shadows Property Q18S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_EccColumn), Me.dt760_032.Q18S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_EccColumn), Value, Me.dt760_032.Q18S_EccColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_EccColumn), Me.dt760_032.Q18S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores the value unchanged. Sign handling is requested only on reads through
        ''' the bolNegative overload, never on writes.
        ''' </summary>
        Public Shadows Property Q18S_ImpDebito() As Long
            Get
                ' The cell reaches GetFieldlong as Object, so an empty Q18S_ImpDebito cell and a
                ' filled one arrive through the same parameter. How each is turned into a Long is
                ' settled inside GetFieldlong, in the same way for both forms.
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_ImpDebitoColumn), Me.dt760_032.Q18S_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_ImpDebitoColumn), Value, Me.dt760_032.Q18S_ImpDebitoColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_ImpDebitoColumn), Me.dt760_032.Q18S_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Shadows Property Q18S_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CredTraColumn), Me.dt760_032.Q18S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q18S_CredTraColumn), Value, Me.dt760_032.Q18S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q18S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q18S_CredTraColumn), Me.dt760_032.Q18S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q19S keeps the same pairing and the Shadows modifier. The flag overload of Q19S_Ecc is
        ''' declared in the other partial part, next to the Q20S accessors.
        ''' </summary>
        Public Shadows Property Q19S_Deb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q19S_DebColumn), Me.dt760_032.Q19S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q19S_DebColumn), Value, Me.dt760_032.Q19S_DebColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q19S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q19S_DebColumn), Me.dt760_032.Q19S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Shadows Property Q19S_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q19S_RimbColumn), Me.dt760_032.Q19S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Q19S_RimbColumn), Value, Me.dt760_032.Q19S_RimbColumn.ColumnName)
            End Set
        End Property
        Public Shadows ReadOnly Property Q19S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q19S_RimbColumn), Me.dt760_032.Q19S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Shadows Property Q19S_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Q19S_EccColumn), Me.dt760_032.Q19S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter is the typed write path for Q19S_EccColumn. The flag overload,
                ' declared with the Q20S accessors, reads the same cell back through GetFieldlong.
                Me.SetField(Me(Me.dt760_032.Q19S_EccColumn), Value, Me.dt760_032.Q19S_EccColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
