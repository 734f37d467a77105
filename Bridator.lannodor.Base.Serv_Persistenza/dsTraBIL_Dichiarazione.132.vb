Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase


#Region "Column Properties TotImpFiscIres"
        ''' <summary>
        ''' The getter and setter must use the same column object and that column's own
        ''' ColumnName. Otherwise reads and writes end up on different fields.
        ''' </summary>
        Public Property TotImpFiscIres() As Long
            Get
                ' A plain read always passes False for the sign argument. Use the overload
                ' below to pass True.
                Return GetFieldlong(Me(dtBIL_008.TotImpFiscIresColumn), dtBIL_008.TotImpFiscIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell value, looked up by the column object, then the
                ' new value, then the column name. Any comparison of old and new values, and any
                ' use of the name, happens inside SetField. Value arrives as a Long. Under Option
                ' Strict Off, a caller's Decimal 12.5 is already rounded to 12 by the implicit
                ' conversion before SetField sees it, and 13.5 becomes 14.
                SetField(Me(dtBIL_008.TotImpFiscIresColumn), Value, dtBIL_008.TotImpFiscIresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless TotImpFiscIres is this overload with False. The caller's flag is
        ''' passed to GetFieldlong unchanged. When editing either getter, keep both pointed at
        ''' the same column.
        ''' </summary>
        Public ReadOnly Property TotImpFiscIres(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is ReadOnly, so an assignment such as row.TotImpFiscIres = 100
                ' always binds to the parameterless property. Only reads can pass the flag, as in
                ' row.TotImpFiscIres(True).
                Return GetFieldlong(Me(dtBIL_008.TotImpFiscIresColumn), dtBIL_008.TotImpFiscIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties TotImpFiscIrap"
        Public Property TotImpFiscIrap() As Long
            Get
                ' Each Long region names its column six times: twice in each getter and twice in
                ' the setter. When a region is copied for a new column, all six references must
                ' change, not only the property name.
                Return GetFieldlong(Me(dtBIL_008.TotImpFiscIrapColumn), dtBIL_008.TotImpFiscIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This code does no sign or range check, so a negative total passes to SetField
                ' exactly as given.
                SetField(Me(dtBIL_008.TotImpFiscIrapColumn), Value, dtBIL_008.TotImpFiscIrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpFiscIrap(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag only travels to GetFieldlong. This class does not negate or adjust the
                ' result after the helper returns, so all handling of the flag lives in that
                ' helper.
                Return GetFieldlong(Me(dtBIL_008.TotImpFiscIrapColumn), dtBIL_008.TotImpFiscIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties TotImpReddIres"
        Public Property TotImpReddIres() As Long
            Get
                ' TotImpReddIres and TotImpFiscIres read separate columns, and nothing here
                ' derives one from the other. Setting one leaves the other as it was.
                Return GetFieldlong(Me(dtBIL_008.TotImpReddIresColumn), dtBIL_008.TotImpReddIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.TotImpReddIresColumn), Value, dtBIL_008.TotImpReddIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpReddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotImpReddIresColumn), dtBIL_008.TotImpReddIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties TotImpReddIrap"
        Public Property TotImpReddIrap() As Long
            Get
                ' The result is a Long. A caller assigning it to an Integer under Option Strict
                ' Off gets an OverflowException when the stored total is above 2147483647 or below
                ' -2147483648.
                Return GetFieldlong(Me(dtBIL_008.TotImpReddIrapColumn), dtBIL_008.TotImpReddIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.TotImpReddIrapColumn), Value, dtBIL_008.TotImpReddIrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpReddIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotImpReddIrapColumn), dtBIL_008.TotImpReddIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqIresCorr"
        ''' <summary>
        ''' Rates are Decimal and read through GetFieldDec, while the totals above are Long and
        ''' use GetFieldlong. If a column type changes, change the helper and the property type
        ''' together. With Option Strict Off, a mismatched conversion still compiles and only
        ''' fails at run time.
        ''' </summary>
        Public Property AliqIresCorr() As Decimal
            Get
                ' Rates come back as Decimal, so mixing them with the Long totals promotes the
                ' total to Decimal rather than truncating the rate. For example, 0.24 times a
                ' total of 1000 gives 240.00, not a rounded whole number.
                Return GetFieldDec(Me(dtBIL_008.AliqIresCorrColumn), dtBIL_008.AliqIresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value must fit in a Decimal. Assigning a Double larger than about 7.9E28
                ' compiles under Option Strict Off but raises OverflowException at the conversion,
                ' before SetField runs.
                SetField(Me(dtBIL_008.AliqIresCorrColumn), Value, dtBIL_008.AliqIresCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqIresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag overload for rates has the same shape as the Long ones but goes through
                ' GetFieldDec. Both helpers take the flag as their third argument, so the two
                ' overload families stay interchangeable in form.
                Return GetFieldDec(Me(dtBIL_008.AliqIresCorrColumn), dtBIL_008.AliqIresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqDiffPermCorr"
        Public Property AliqDiffPermCorr() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffPermCorrColumn), dtBIL_008.AliqDiffPermCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqDiffPermCorrColumn), Value, dtBIL_008.AliqDiffPermCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDiffPermCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffPermCorrColumn), dtBIL_008.AliqDiffPermCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqDiffTempImpCorr"
        Public Property AliqDiffTempImpCorr() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempImpCorrColumn), dtBIL_008.AliqDiffTempImpCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqDiffTempImpCorrColumn), Value, dtBIL_008.AliqDiffTempImpCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDiffTempImpCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempImpCorrColumn), dtBIL_008.AliqDiffTempImpCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqDiffTempDedCorr"
        Public Property AliqDiffTempDedCorr() As Decimal
            Get
                ' AliqDiffTempImpCorr and AliqDiffTempDedCorr use two distinct columns in adjacent
                ' regions. Swapping their column objects would still compile and would silently
                ' exchange the two stored rates.
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempDedCorrColumn), dtBIL_008.AliqDiffTempDedCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqDiffTempDedCorrColumn), Value, dtBIL_008.AliqDiffTempDedCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDiffTempDedCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempDedCorrColumn), dtBIL_008.AliqDiffTempDedCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqUtiPerdCorr"
        Public Property AliqUtiPerdCorr() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqUtiPerdCorrColumn), dtBIL_008.AliqUtiPerdCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqUtiPerdCorrColumn), Value, dtBIL_008.AliqUtiPerdCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqUtiPerdCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqUtiPerdCorrColumn), dtBIL_008.AliqUtiPerdCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqAbbattiCorr"
        Public Property AliqAbbattiCorr() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqAbbattiCorrColumn), dtBIL_008.AliqAbbattiCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqAbbattiCorrColumn), Value, dtBIL_008.AliqAbbattiCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqAbbattiCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqAbbattiCorrColumn), dtBIL_008.AliqAbbattiCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqEffIresCorr"
        Public Property AliqEffIresCorr() As Decimal
            Get
                ' AliqEffIresCorr is read from its own column and is not computed from the other
                ' Corr rates here. A caller that changes a component rate must also set this one
                ' if the two are meant to agree.
                Return GetFieldDec(Me(dtBIL_008.AliqEffIresCorrColumn), dtBIL_008.AliqEffIresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqEffIresCorrColumn), Value, dtBIL_008.AliqEffIresCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqEffIresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqEffIresCorrColumn), dtBIL_008.AliqEffIresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties AliqIresPrec"
        ''' <summary>
        ''' This prior-year rate follows the same read and write pattern as AliqIresCorr. Only
        ''' the column differs.
        ''' </summary>
        Public Property AliqIresPrec() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqIresPrecColumn), dtBIL_008.AliqIresPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqIresPrecColumn), Value, dtBIL_008.AliqIresPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqIresPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqIresPrecColumn), dtBIL_008.AliqIresPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties CalcAliqIresPrec"
        ''' <summary>
        ''' Int16 columns are read through GetFieldShort, which takes no sign flag. That is why
        ''' this property and the Flag properties below have no bolNegative overload.
        ''' </summary>
        Public Property CalcAliqIresPrec() As Int16
            Get
                ' GetFieldShort receives only the cell value and the column name, so any handling
                ' of an empty cell belongs to that helper. Widening the Int16 result into an
                ' Integer or Long is always lossless.
                Return GetFieldShort(Me(dtBIL_008.CalcAliqIresPrecColumn), dtBIL_008.CalcAliqIresPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Under Option Strict Off, assigning an Integer such as 40000 compiles but throws
                ' OverflowException at the conversion to Int16, because Int16 stops at 32767. This
                ' happens before SetField is called.
                SetField(Me(dtBIL_008.CalcAliqIresPrecColumn), Value, dtBIL_008.CalcAliqIresPrecColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "Column Properties AliqDiffPermPrec"
        Public Property AliqDiffPermPrec() As Decimal
            Get
                ' Each Prec rate has a Corr counterpart in a separate column, and no code here
                ' copies values between the two years. AliqDiffPermPrec and AliqDiffPermCorr are
                ' written independently.
                Return GetFieldDec(Me(dtBIL_008.AliqDiffPermPrecColumn), dtBIL_008.AliqDiffPermPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqDiffPermPrecColumn), Value, dtBIL_008.AliqDiffPermPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDiffPermPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffPermPrecColumn), dtBIL_008.AliqDiffPermPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties FlagAliqDiffPermPrec"
        ''' <summary>
        ''' This only reads and writes the stored Int16. Nothing here ties bridator value to
        ''' AliqDiffPermPrec, so callers must keep the two consistent.
        ''' </summary>
        Public Property FlagAliqDiffPermPrec() As Int16
            Get
                Return GetFieldShort(Me(dtBIL_008.FlagAliqDiffPermPrecColumn), dtBIL_008.FlagAliqDiffPermPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This setter accepts any Int16 from -32768 to 32767 and passes it on unchanged.
                ' Code reading the flag should not assume from this class that only 0 and 1 are
                ' stored.
                SetField(Me(dtBIL_008.FlagAliqDiffPermPrecColumn), Value, dtBIL_008.FlagAliqDiffPermPrecColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "Column Properties AliqDiffTempImpPrec"
        Public Property AliqDiffTempImpPrec() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempImpPrecColumn), dtBIL_008.AliqDiffTempImpPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.AliqDiffTempImpPrecColumn), Value, dtBIL_008.AliqDiffTempImpPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDiffTempImpPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag goes straight to GetFieldDec here as well. The paired Int16
                ' column FlagAliqDiffTempImpP is not consulted when this rate is read.
                Return GetFieldDec(Me(dtBIL_008.AliqDiffTempImpPrecColumn), dtBIL_008.AliqDiffTempImpPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "Column Properties FlagAliqDiffTempImpP"
        ''' <summary>
        ''' Same Int16 pattern as FlagAliqDiffPermPrec. Bridator column is the one exposed as
        ''' FlagAliqDiffTempImpPColumn.
        ''' </summary>
        Public Property FlagAliqDiffTempImpP() As Int16
            Get
                ' The property name ends in P where its paired rate ends in Prec. When tracing
                ' reads and writes of this flag, search for the column object rather than relying
                ' on the name matching the rate.
                Return GetFieldShort(Me(dtBIL_008.FlagAliqDiffTempImpPColumn), dtBIL_008.FlagAliqDiffTempImpPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' As in every setter here, the current cell value is read through Me(column)
                ' before the write and passed first. A row whose cell cannot be read therefore
                ' fails on assignment as well as on reads.
                SetField(Me(dtBIL_008.FlagAliqDiffTempImpPColumn), Value, dtBIL_008.FlagAliqDiffTempImpPColumn.ColumnName)
            End Set
        End Property
#End Region
    End Class
End Class
