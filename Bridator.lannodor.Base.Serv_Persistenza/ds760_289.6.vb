' Gives typed access to the cells of one row of the `_760_289` table, so callers use named
' properties instead of column lookups. Each getter reads the raw cell through the row indexer
' with a column object from `dt760_289` and hands it, with the column name, to a `GetField*`
' helper of the base row class. Each setter hands the current cell, the new value and the column
' name to `SetField`. Numeric columns get two properties with the same name: a read/write one with
' no argument and a read-only one that takes `bolNegative`.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits DataSetBase

    Partial Public Class _760_289Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Pattern for every Long column below: the setter and the argument-free getter live here,
        ''' and the overload that follows differs only in the flag it passes to the reader.
        ''' </summary>
        Public Property NE4_EccImpEstPrec() As Long
            Get
                ' The argument-free getter always passes False as the third argument, so reading
                ' `row.NE4_EccImpEstPrec` returns exactly what `row.NE4_EccImpEstPrec(False)`
                ' returns.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstPrecColumn), Me.dt760_289.NE4_EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' `SetField` receives the cell's present content first and the incoming value
                ' second, plus the column name. Any conversion or bookkeeping on assignment
                ' therefore happens inside that base helper, not here.
                Me.SetField(Me(Me.dt760_289.NE4_EccImpEstPrecColumn), Value, Me.dt760_289.NE4_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows property overloads that differ by parameter list. Because this one is
        ''' `ReadOnly`, any assignment to `NE4_EccImpEstPrec` resolves to the argument-free property
        ''' above.
        ''' </summary>
        Public ReadOnly Property NE4_EccImpEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' `bolNegative` is forwarded to `GetFieldlong` unchanged. What it alters in the
                ' returned Long is decided entirely by that helper.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstPrecColumn), Me.dt760_289.NE4_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write pair as `NE4_EccImpEstPrec`, bound to `NE4_CrEccEstPrecColumn`. Pointing
        ''' the getter and the setter at different columns would let a written value read back from
        ''' another cell.
        ''' </summary>
        Public Property NE4_CrEccEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrEccEstPrecColumn), Me.dt760_289.NE4_CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE4_CrEccEstPrecColumn), Value, Me.dt760_289.NE4_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of the same column, used when the caller needs to choose the third
        ''' argument of `GetFieldlong` itself.
        ''' </summary>
        Public ReadOnly Property NE4_CrEccEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrEccEstPrecColumn), Me.dt760_289.NE4_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE4_EccImpNazResColumn`, with the same False default on the plain
        ''' getter.
        ''' </summary>
        Public Property NE4_EccImpNazRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazResColumn), Me.dt760_289.NE4_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE4_EccImpNazResColumn), Value, Me.dt760_289.NE4_EccImpNazResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE4_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazResColumn), Me.dt760_289.NE4_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE4_EccImpEstResColumn`. The get, set and flagged get all use the
        ''' same column object, which keeps the three views of the cell in step.
        ''' </summary>
        Public Property NE4_EccImpEstRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstResColumn), Me.dt760_289.NE4_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE4_EccImpEstResColumn), Value, Me.dt760_289.NE4_EccImpEstResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE4_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstResColumn), Me.dt760_289.NE4_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE4_DebitoColumn`. As with its neighbours, a caller that wants a
        ''' non-False flag must use the overload below.
        ''' </summary>
        Public Property NE4_Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_DebitoColumn), Me.dt760_289.NE4_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE4_DebitoColumn), Value, Me.dt760_289.NE4_DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE4_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_DebitoColumn), Me.dt760_289.NE4_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Held as Short and read with `GetFieldShort`, which takes no flag, so this column has no
        ''' `bolNegative` overload. Assigning a value outside the Short range fails at the call site
        ''' before `SetField` is reached.
        ''' </summary>
        Public Property NE4_CreInd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_289.NE4_CreIndColumn), Me.dt760_289.NE4_CreIndColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_289.NE4_CreIndColumn), Value, Me.dt760_289.NE4_CreIndColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String column read with `GetFieldString`, which also takes no flag, so there is no
        ''' overload. The unqualified `dt760_289` refers to the same member as `Me.dt760_289`
        ''' elsewhere.
        ''' </summary>
        Public Property NE5_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE5_CodEstColumn), dt760_289.NE5_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_289.NE5_CodEstColumn), Value, dt760_289.NE5_CodEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' `NE5_Anno` is exposed as String, not as a number, so comparisons or arithmetic on it
        ''' need an explicit conversion by the caller.
        ''' </summary>
        Public Property NE5_Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE5_AnnoColumn), dt760_289.NE5_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_289.NE5_AnnoColumn), Value, dt760_289.NE5_AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First Long amount of the `NE5_` group. It follows the same pair-plus-overload pattern as
        ''' the `NE4_` amounts.
        ''' </summary>
        Public Property NE5_ReddEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ReddEstColumn), Me.dt760_289.NE5_ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_ReddEstColumn), Value, Me.dt760_289.NE5_ReddEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ReddEstColumn), Me.dt760_289.NE5_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_ImpEstColumn`. Its plain getter fixes the flag at False.
        ''' </summary>
        Public Property NE5_ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ImpEstColumn), Me.dt760_289.NE5_ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_ImpEstColumn), Value, Me.dt760_289.NE5_ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ImpEstColumn), Me.dt760_289.NE5_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_ReddCompColumn`. The setter writes through `SetField` with
        ''' that column's name.
        ''' </summary>
        Public Property NE5_ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ReddCompColumn), Me.dt760_289.NE5_ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_ReddCompColumn), Value, Me.dt760_289.NE5_ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ReddCompColumn), Me.dt760_289.NE5_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_CrArt165Column`, with the usual read-only flagged overload
        ''' after it.
        ''' </summary>
        Public Property NE5_CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_CrArt165Column), Me.dt760_289.NE5_CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_CrArt165Column), Value, Me.dt760_289.NE5_CrArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_CrArt165Column), Me.dt760_289.NE5_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_ImpLordaColumn`. Keep it Long if the rate below is ever
        ''' touched, since only `NE5_Aliquota` uses the Decimal reader.
        ''' </summary>
        Public Property NE5_ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ImpLordaColumn), Me.dt760_289.NE5_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_ImpLordaColumn), Value, Me.dt760_289.NE5_ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_ImpLordaColumn), Me.dt760_289.NE5_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The rate is held as Decimal and read with GetFieldDec, so it keeps bridator fractional
        ''' digits. Changing it to Long like the amounts around it would lose the fraction of a
        ''' rate such as 12.5.
        ''' </summary>
        Public Property NE5_Aliquota() As Decimal
            Get
                ' `GetFieldDec` takes the same third-argument flag as `GetFieldlong`. Here it is
                ' fixed at False, mirroring the Long getters.
                Return Me.GetFieldDec(Me(Me.dt760_289.NE5_AliquotaColumn), Me.dt760_289.NE5_AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_289.NE5_AliquotaColumn), Value, Me.dt760_289.NE5_AliquotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal counterpart of the flagged overloads. It passes `bolNegative` straight to
        ''' `GetFieldDec`, and because it is read-only, assignments still go through the Decimal
        ''' setter above.
        ''' </summary>
        Public ReadOnly Property NE5_Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_289.NE5_AliquotaColumn), Me.dt760_289.NE5_AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_EccImpNazColumn`, following the same pattern.
        ''' </summary>
        Public Property NE5_EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazColumn), Me.dt760_289.NE5_EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_EccImpNazColumn), Value, Me.dt760_289.NE5_EccImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazColumn), Me.dt760_289.NE5_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_EccImpEstColumn`. The plain and flagged reads share one column
        ''' object.
        ''' </summary>
        Public Property NE5_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpEstColumn), Me.dt760_289.NE5_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_EccImpEstColumn), Value, Me.dt760_289.NE5_EccImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpEstColumn), Me.dt760_289.NE5_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_EccImpNazPrecColumn`. The getter defaults the flag to False.
        ''' </summary>
        Public Property NE5_EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazPrecColumn), Me.dt760_289.NE5_EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_EccImpNazPrecColumn), Value, Me.dt760_289.NE5_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazPrecColumn), Me.dt760_289.NE5_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long amount bound to `NE5_EccImpNazNegColumn`. Its value is read like every other Long
        ''' here, and the plain getter passes False like the rest.
        ''' </summary>
        Public Property NE5_EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazNegColumn), Me.dt760_289.NE5_EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_EccImpNazNegColumn), Value, Me.dt760_289.NE5_EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE5_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_EccImpNazNegColumn), Me.dt760_289.NE5_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last Long amount, bound to `NE5_CrEccNazPrecColumn`. Any new column added after it
        ''' should copy the same three-part shape so callers can rely on a flagged overload for
        ''' every Long or Decimal column.
        ''' </summary>
        Public Property NE5_CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_CrEccNazPrecColumn), Me.dt760_289.NE5_CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE5_CrEccNazPrecColumn), Value, Me.dt760_289.NE5_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of `NE5_CrEccNazPrec`, forwarding `bolNegative` to `GetFieldlong` like
        ''' every other overload in this row class.
        ''' </summary>
        Public ReadOnly Property NE5_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE5_CrEccNazPrecColumn), Me.dt760_289.NE5_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class


End Class
