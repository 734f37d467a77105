' Exposes the columns of one table in the ds760_289 data set as typed properties on its row class
' `_760_289Row`, for code that reads and writes a single row. Each getter looks up the column
' object through `dt760_289`, fetches the raw stored value with the row indexer, and hands that
' value and the column name to a type-specific reader of the base row class: `GetFieldlong`,
' `GetFieldShort`, `GetFieldString` or `GetFieldDec`. Each setter hands the same raw value, the
' new value and the column name to the base `SetField`. Each Long and Decimal field also has a
' read-only overload taking `bolNegative`, which is forwarded to the reader. The plain property
' always passes False for that flag.
Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_289Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read path: `Me(column)` returns the stored Object as it is, and `GetFieldlong` turns it
        ''' into a Long. The column name travels with the value, so the base reader knows which
        ''' column it is handling. The plain getter fixes the flag at False, so it returns the same
        ''' as `NE5_EccImpEstPrec(False)`.
        ''' </summary>
        Public Property NE5_EccImpEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpEstPrecColumn), Me.dt760_289.NE5_EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' `SetField` receives the value currently stored, the new value and the column
                ' name. Any comparison, conversion or change tracking is left to the base class
                ' and is not done here. This setter is the only write path for the column.
                Me.SetField(Me(dt760_289.NE5_EccImpEstPrecColumn), Value, Me.dt760_289.NE5_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A parameterized read-only property, so callers write `row.NE5_EccImpEstPrec(True)`.
        ''' Because it has no setter, assignments must use the parameterless form. What
        ''' `bolNegative` changes is decided entirely inside `GetFieldlong`.
        ''' </summary>
        Public ReadOnly Property NE5_EccImpEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpEstPrecColumn), Me.dt760_289.NE5_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read and write pattern as above, applied to the `NE5_CrEccEstPrecColumn` column.
        ''' The getter and setter use the same column object, so they always refer to one field.
        ''' </summary>
        Public Property NE5_CrEccEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_CrEccEstPrecColumn), Me.dt760_289.NE5_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE5_CrEccEstPrecColumn), Value, Me.dt760_289.NE5_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_CrEccEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_CrEccEstPrecColumn), Me.dt760_289.NE5_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE5_EccImpNazResColumn`. Swapping the column between the getter and
        ''' the setter would make reads and writes hit different fields without any error.
        ''' </summary>
        Public Property NE5_EccImpNazRes() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpNazResColumn), Me.dt760_289.NE5_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE5_EccImpNazResColumn), Value, Me.dt760_289.NE5_EccImpNazResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpNazResColumn), Me.dt760_289.NE5_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE5_EccImpEstResColumn`, using the same Long pattern with the False
        ''' default.
        ''' </summary>
        Public Property NE5_EccImpEstRes() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpEstResColumn), Me.dt760_289.NE5_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE5_EccImpEstResColumn), Value, Me.dt760_289.NE5_EccImpEstResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_EccImpEstResColumn), Me.dt760_289.NE5_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' `NE5_Debito` follows the Long pattern. Its flag overload below passes the caller's
        ''' `bolNegative` on unchanged.
        ''' </summary>
        Public Property NE5_Debito() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_DebitoColumn), Me.dt760_289.NE5_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE5_DebitoColumn), Value, Me.dt760_289.NE5_DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE5_DebitoColumn), Me.dt760_289.NE5_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Short field reads through `GetFieldShort`, which takes no flag, so this field has no
        ''' `bolNegative` overload. Because the setter takes a Short, callers holding a Long or
        ''' Integer must narrow it first, and values outside the Short range fail at that
        ''' conversion.
        ''' </summary>
        Public Property NE5_CreInd() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_289.NE5_CreIndColumn), Me.dt760_289.NE5_CreIndColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_289.NE5_CreIndColumn), Value, Me.dt760_289.NE5_CreIndColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A String field read through `GetFieldString`, with no flag and no overload. How a
        ''' missing value is represented on read is decided by the base reader, not here.
        ''' </summary>
        Public Property NE6_CodEst() As String
            Get
                Return Me.GetFieldString(Me(dt760_289.NE6_CodEstColumn), Me.dt760_289.NE6_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_289.NE6_CodEstColumn), Value, Me.dt760_289.NE6_CodEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' `NE6_Anno` is typed and stored as String, not as a number. Callers comparing or sorting
        ''' it numerically must convert it themselves.
        ''' </summary>
        Public Property NE6_Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_289.NE6_AnnoColumn), Me.dt760_289.NE6_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_289.NE6_AnnoColumn), Value, Me.dt760_289.NE6_AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First Long amount of the NE6_ group. Like the NE5_ amounts, it has a plain property with
        ''' the flag fixed at False and a read-only flag overload.
        ''' </summary>
        Public Property NE6_ReddEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ReddEstColumn), Me.dt760_289.NE6_ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_ReddEstColumn), Value, Me.dt760_289.NE6_ReddEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ReddEstColumn), Me.dt760_289.NE6_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_ImpEstColumn`. Reads and writes go through the same column
        ''' object.
        ''' </summary>
        Public Property NE6_ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ImpEstColumn), Me.dt760_289.NE6_ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_ImpEstColumn), Value, Me.dt760_289.NE6_ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ImpEstColumn), Me.dt760_289.NE6_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_ReddCompColumn`, using the same Long pattern.
        ''' </summary>
        Public Property NE6_ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ReddCompColumn), Me.dt760_289.NE6_ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_ReddCompColumn), Value, Me.dt760_289.NE6_ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ReddCompColumn), Me.dt760_289.NE6_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_CrArt165Column`. The digits are part of the property and column
        ''' names and are handled no differently.
        ''' </summary>
        Public Property NE6_CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_CrArt165Column), Me.dt760_289.NE6_CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_CrArt165Column), Value, Me.dt760_289.NE6_CrArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_CrArt165Column), Me.dt760_289.NE6_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_ImpLordaColumn`, using the same Long pattern.
        ''' </summary>
        Public Property NE6_ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ImpLordaColumn), Me.dt760_289.NE6_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_ImpLordaColumn), Value, Me.dt760_289.NE6_ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_ImpLordaColumn), Me.dt760_289.NE6_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NE6_Aliquota is the only Decimal field here. It reads through GetFieldDec and returns
        ''' Decimal, while the other amounts return Long. Bridator setter passes a Decimal to SetField.
        ''' The flag overload follows the same False default as the Long amounts.
        ''' </summary>
        Public Property NE6_Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_289.NE6_AliquotaColumn), Me.dt760_289.NE6_AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Because the setter takes a Decimal, a Long or Integer assigned by a caller
                ' widens to Decimal implicitly. The stored column therefore holds a Decimal even
                ' when the source was a whole number.
                Me.SetField(Me(dt760_289.NE6_AliquotaColumn), Value, Me.dt760_289.NE6_AliquotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Decimal counterpart of the Long flag overloads. It reads through `GetFieldDec` with
        ''' the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property NE6_Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_289.NE6_AliquotaColumn), Me.dt760_289.NE6_AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Back to the Long pattern for `NE6_EccImpNazColumn`. Only `NE6_Aliquota` in this class
        ''' goes through `GetFieldDec`.
        ''' </summary>
        Public Property NE6_EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazColumn), Me.dt760_289.NE6_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_EccImpNazColumn), Value, Me.dt760_289.NE6_EccImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazColumn), Me.dt760_289.NE6_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_EccImpEstColumn`, using the same Long pattern.
        ''' </summary>
        Public Property NE6_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpEstColumn), Me.dt760_289.NE6_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_EccImpEstColumn), Value, Me.dt760_289.NE6_EccImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpEstColumn), Me.dt760_289.NE6_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for `NE6_EccImpNazPrecColumn`, using the same Long pattern.
        ''' </summary>
        Public Property NE6_EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazPrecColumn), Me.dt760_289.NE6_EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_EccImpNazPrecColumn), Value, Me.dt760_289.NE6_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazPrecColumn), Me.dt760_289.NE6_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Although the name contains Neg, the plain getter still passes False like every other
        ''' plain getter here. A caller wanting the flag set must use the overload.
        ''' </summary>
        Public Property NE6_EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazNegColumn), Me.dt760_289.NE6_EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_EccImpNazNegColumn), Value, Me.dt760_289.NE6_EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE6_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_EccImpNazNegColumn), Me.dt760_289.NE6_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last accessor pair in the class, for `NE6_CrEccNazPrecColumn`. A new column would be
        ''' added in the same shape: a typed getter and setter over `dt760_289`, plus a flag
        ''' overload if the type is Long or Decimal.
        ''' </summary>
        Public Property NE6_CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_CrEccNazPrecColumn), Me.dt760_289.NE6_CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_289.NE6_CrEccNazPrecColumn), Value, Me.dt760_289.NE6_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for the last column. Like the others, it adds no logic and
        ''' forwards `bolNegative` to `GetFieldlong` unchanged.
        ''' </summary>
        Public ReadOnly Property NE6_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_289.NE6_CrEccNazPrecColumn), Me.dt760_289.NE6_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
