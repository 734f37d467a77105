' Exposes the columns of one row of the 760_027 table as typed properties, so callers read and
' write values through named members instead of indexing the row by column. Each getter hands the
' row's current item, found through the column object from dt760_027, to a base-class helper
' chosen by type (GetFieldlong, GetFieldDec or GetFieldShort) along with the column name. Each
' setter, once its value is accepted, hands the current item, the new value and the column name to
' SetField. Most columns come in pairs: a read-write property that passes False for the
' bolNegative flag, and a read-only overload of the same name that lets the caller choose the
' flag.
Option Strict Off
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase
        ''' <summary>
        ''' The parameterless form is the one that plain reads and assignments bind to, because only
        ''' it has a setter; Q62EccPrec = x always goes through this property.
        ''' </summary>
        Public Property Q62EccPrec() As Long
            Get
                ' Me(column) is the DataRow indexer by DataColumn, so the helper receives the
                ' stored object, which is DBNull.Value if the column holds no value; the column
                ' name travels alongside it, and False is the flag for an ordinary read.
                Return GetFieldlong(Me(dt760_027.Q62EccPrecColumn), dt760_027.Q62EccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is given the current item before the new value, so it receives both the
                ' old and the new value rather than the row being assigned directly through
                ' Me(column).
                SetField(Me(dt760_027.Q62EccPrecColumn), Value, dt760_027.Q62EccPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload cannot be assigned and differs from the plain getter only in forwarding
        ''' the caller's bolNegative flag; calling Q62EccPrec(False) gives the same result as
        ''' Q62EccPrec().
        ''' </summary>
        Public ReadOnly Property Q62EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62EccPrecColumn), dt760_027.Q62EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62EccF24() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62EccF24Column), dt760_027.Q62EccF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62EccF24Column), Value, dt760_027.Q62EccF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62EccF24Column), dt760_027.Q62EccF24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The four Q62 I/II Acc fields are Decimal and go through GetFieldDec, unlike the Long
        ''' fields around them, so a value set here keeps its fractional digits when passed to
        ''' SetField.
        ''' </summary>
        Public Property Q62IAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IAccDovColumn), dt760_027.Q62IAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_027.Q62IAccDovColumn), Value, dt760_027.Q62IAccDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same flag forwarding as the Long overloads, but through GetFieldDec, so the overload's
        ''' result type also stays Decimal.
        ''' </summary>
        Public ReadOnly Property Q62IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IAccDovColumn), dt760_027.Q62IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62IAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IAccVerColumn), dt760_027.Q62IAccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_027.Q62IAccVerColumn), Value, dt760_027.Q62IAccVerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IAccVerColumn), dt760_027.Q62IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62IIAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IIAccDovColumn), dt760_027.Q62IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_027.Q62IIAccDovColumn), Value, dt760_027.Q62IIAccDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IIAccDovColumn), dt760_027.Q62IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IIAccVerColumn), dt760_027.Q62IIAccVerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_027.Q62IIAccVerColumn), Value, dt760_027.Q62IIAccVerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_027.Q62IIAccVerColumn), dt760_027.Q62IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Back to Long columns; with Option Strict Off, assigning a Decimal here compiles and is
        ''' converted implicitly with banker's rounding, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property Q62Acc() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62AccColumn), dt760_027.Q62AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62AccColumn), Value, dt760_027.Q62AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62AccColumn), dt760_027.Q62AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62DaTR2() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaTR2Column), dt760_027.Q62DaTR2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62DaTR2Column), Value, dt760_027.Q62DaTR2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62DaTR2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62DaTR2Column), dt760_027.Q62DaTR2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62ImpRate() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpRateColumn), dt760_027.Q62ImpRateColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62ImpRateColumn), Value, dt760_027.Q62ImpRateColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62ImpRate(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpRateColumn), dt760_027.Q62ImpRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62ImpDeb() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpDebColumn), dt760_027.Q62ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62ImpDebColumn), Value, dt760_027.Q62ImpDebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62ImpDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpDebColumn), dt760_027.Q62ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q62ImpCre() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpCreColumn), dt760_027.Q62ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q62ImpCreColumn), Value, dt760_027.Q62ImpCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q62ImpCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q62ImpCreColumn), dt760_027.Q62ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only field in the row with no bolNegative overload, and bridator setter is the
        ''' only one that checks bridator input before writing.
        ''' </summary>
        Public Property RipRF_QSezXVIII() As Short
            Get
                ' GetFieldShort takes just the item and the column name, so a read here has no
                ' flag to pass.
                Return GetFieldShort(Me(dt760_027.RipRF_QSezXVIIIColumn), dt760_027.RipRF_QSezXVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the value's text: 0 gives "0" and 1 gives "1",
                ' both found in "0|1", so they are written, while 2 gives "2" and -1 gives "-1",
                ' neither found, so they are refused; no other Short prints as a substring of
                ' "0|1", so in effect only 0 and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and then returns without writing.
                    ' The column keeps bridator previous value and no exception reaches the caller, so
                    ' the caller cannot tell from the call whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipRF_QSezXVIII della tabella 760_027", Value.ToString))
                Else
                    ' Reached only for 0 or 1, so values stored through this property are limited
                    ' to those two.
                    SetField(Me(dt760_027.RipRF_QSezXVIIIColumn), Value, dt760_027.RipRF_QSezXVIIIColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The Q63 columns return to the Long pattern, each with its own bolNegative overload like
        ''' the Q62 Long fields.
        ''' </summary>
        Public Property Q63IntPass() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassColumn), dt760_027.Q63IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63IntPassColumn), Value, dt760_027.Q63IntPassColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassColumn), dt760_027.Q63IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Prec columns are separate columns beside their counterparts (Q63IntPass and
        ''' Q63IntPassPrec, Q63IntAtt and Q63IntAttPrec), so writing one leaves the other unchanged.
        ''' </summary>
        Public Property Q63IntPassPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassPrecColumn), dt760_027.Q63IntPassPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63IntPassPrecColumn), Value, dt760_027.Q63IntPassPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63IntPassPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassPrecColumn), dt760_027.Q63IntPassPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q63IntAtt() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntAttColumn), dt760_027.Q63IntAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63IntAttColumn), Value, dt760_027.Q63IntAttColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63IntAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntAttColumn), dt760_027.Q63IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q63IntAttPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntAttPrecColumn), dt760_027.Q63IntAttPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63IntAttPrecColumn), Value, dt760_027.Q63IntAttPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63IntAttPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntAttPrecColumn), dt760_027.Q63IntAttPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q63IntPassDed() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassDedColumn), dt760_027.Q63IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63IntPassDedColumn), Value, dt760_027.Q63IntPassDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63IntPassDedColumn), dt760_027.Q63IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As in every accessor, the item is looked up by column object while the name is passed
        ''' separately, so a new accessor must take both from the same column or the helper receives
        ''' a mismatched pair.
        ''' </summary>
        Public Property Q63EccIntPass() As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63EccIntPassColumn), dt760_027.Q63EccIntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.Q63EccIntPassColumn), Value, dt760_027.Q63EccIntPassColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q63EccIntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.Q63EccIntPassColumn), dt760_027.Q63EccIntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
