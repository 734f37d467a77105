Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each numeric field has two forms: this read/write property and a ReadOnly overload that
        ''' takes bolNegative. The plain getter always passes False, so R5_c2 returns the same as
        ''' R5_c2(False). Writes go only through the plain property.
        ''' </summary>
        Public Property R5_c2() As Long
            Get
                ' Me(column) reads the row's current value through the DataRow indexer. Reading or
                ' setting any field of a deleted row therefore throws before the helper is
                ' reached.
                Return Me.GetFieldlong(Me(dtIVA_019.R5_c2Column), dtIVA_019.R5_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands SetField the row's current value read through the indexer, the
                ' new Value and the column name, so any comparison between old and new values, or
                ' any change tracking, happens inside that helper and not here.
                Me.SetField(Me(dtIVA_019.R5_c2Column), Value, dtIVA_019.R5_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed through unchanged. How negative values are treated is decided
        ''' entirely inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R5_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Because the getter and this overload share a name, VB chooses by arguments:
                ' R5_c2 or R5_c2() calls the read/write form, R5_c2(True) calls this one, and
                ' R5_c2(True) = 5 does not compile because this form is ReadOnly.
                Return Me.GetFieldlong(Me(dtIVA_019.R5_c2Column), dtIVA_019.R5_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each accessor reads dtIVA_019.R5_c3Column twice, once for the value and once for
        ''' ColumnName, so both reads must resolve to the same column; every field below repeats
        ''' this pattern.
        ''' </summary>
        Public Property R5_c3() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.R5_c3Column), dtIVA_019.R5_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes no bolNegative argument, so the flag plays no part in writing; it
                ' only affects values read through the overload.
                Me.SetField(Me(dtIVA_019.R5_c3Column), Value, dtIVA_019.R5_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R5_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.R5_c3Column), dtIVA_019.R5_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text and Short fields have no bolNegative overload, because GetFieldString and
        ''' GetFieldShort take no flag.
        ''' </summary>
        Public Property NoCreIvaContF24() As String
            Get
                ' Any null or DBNull handling for text columns happens inside GetFieldString. The
                ' property adds no fallback of its own and returns whatever that helper produces.
                Return Me.GetFieldString(Me(dtIVA_019.NoCreIvaContF24Column), dtIVA_019.NoCreIvaContF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Under Option Strict Off, a number assigned here is converted implicitly to its
                ' string form before SetField sees it, so 24 arrives as "24".
                Me.SetField(Me(dtIVA_019.NoCreIvaContF24Column), Value, dtIVA_019.NoCreIvaContF24Column.ColumnName)
            End Set
        End Property

        Public Property CalcL12() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_019.CalcL12Column), dtIVA_019.CalcL12Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Under Option Strict Off, an Integer assigned to this Short setter is narrowed at
                ' the call. A value such as 40000 is outside -32768 to 32767 and throws
                ' OverflowException before SetField runs.
                Me.SetField(Me(dtIVA_019.CalcL12Column), value, dtIVA_019.CalcL12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L12c1 and L12c2 are separate Long columns, and CalcL12 above is a Short in its own
        ''' column. None of these accessors derives one value from another, so keeping them
        ''' consistent is left to the callers.
        ''' </summary>
        Public Property L12c1() As Long
            Get
                ' VB identifiers are case-insensitive, so GetFieldLong here and GetFieldlong above
                ' call the same member.
                Return Me.GetFieldLong(Me(dtIVA_019.L12c1Column), dtIVA_019.L12c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A String assigned to this Long setter is converted implicitly, so "150" is
                ' stored as 150, while a non-numeric string such as "abc" throws
                ' InvalidCastException at the call.
                Me.SetField(Me(dtIVA_019.L12c1Column), Value, dtIVA_019.L12c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_019.L12c1Column), dtIVA_019.L12c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property L12c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_019.L12c2Column), dtIVA_019.L12c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_019.L12c2Column), Value, dtIVA_019.L12c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_019.L12c2Column), dtIVA_019.L12c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L8_DaSocIvaGruppo() As Long
            Get
                ' The value comes from its own column alone. Nothing here links it to the
                ' IvaGruppo text field further down, so a caller that changes one must update the
                ' other itself.
                Return Me.GetFieldlong(Me(dtIVA_019.L8_DaSocIvaGruppoColumn), dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_019.L8_DaSocIvaGruppoColumn), Value, dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L8_DaSocIvaGruppo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L8_DaSocIvaGruppoColumn), dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L30IvaPerCartPag() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30IvaPerCartPagColumn), dtIVA_019.L30IvaPerCartPagColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_019.L30IvaPerCartPagColumn), Value, dtIVA_019.L30IvaPerCartPagColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property L30IvaPerCartPag(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.L30IvaPerCartPagColumn), dtIVA_019.L30IvaPerCartPagColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VariazioneVers() As Short
            Get
                Return Me.GetFieldShort(Me(dtIVA_019.VariazioneVersColumn), dtIVA_019.VariazioneVersColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Assigning a Boolean converts it implicitly, True to -1 and False to 0, so using
                ' this Short field as a flag stores -1 rather than 1.
                Me.SetField(Me(dtIVA_019.VariazioneVersColumn), value, dtIVA_019.VariazioneVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The cessation date is held as a String. This property neither parses nor checks it, so
        ''' the stored format is whatever callers write.
        ''' </summary>
        Public Property DatCessazione() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_019.DatCessazioneColumn), dtIVA_019.DatCessazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes Nothing or an empty string to SetField unchanged; whether
                ' either one clears the column is decided inside that helper.
                Me.SetField(Me(dtIVA_019.DatCessazioneColumn), Value, dtIVA_019.DatCessazioneColumn.ColumnName)
            End Set
        End Property

        Public Property ContrPeriodiDiv() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_019.ContrPeriodiDivColumn), dtIVA_019.ContrPeriodiDivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_019.ContrPeriodiDivColumn), Value, dtIVA_019.ContrPeriodiDivColumn.ColumnName)
            End Set
        End Property

        Public Property IvaGruppo() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_019.IvaGruppoColumn), dtIVA_019.IvaGruppoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_019.IvaGruppoColumn), Value, dtIVA_019.IvaGruppoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the monthly debits, the credit and the total use Decimal and GetFieldDec, so
        ''' they keep fractional values. The R5, L8, L12, L30 and IvaDebito fields are Long and hold
        ''' whole numbers only.
        ''' </summary>
        Public Property CreditoDicembre() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.CreditoDicembreColumn), dtIVA_019.CreditoDicembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A Long or Integer assigned to these Decimal setters widens without loss, so 1200
                ' is stored as 1200, unlike the narrowing that happens when a Decimal goes into
                ' the Long fields.
                Me.SetField(Me(dtIVA_019.CreditoDicembreColumn), value, dtIVA_019.CreditoDicembreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreditoDicembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.CreditoDicembreColumn), dtIVA_019.CreditoDicembreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DebitoOttobre() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoOttobreColumn), dtIVA_019.DebitoOttobreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtIVA_019.DebitoOttobreColumn), value, dtIVA_019.DebitoOttobreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DebitoOttobre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoOttobreColumn), dtIVA_019.DebitoOttobreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DebitoNovembre() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoNovembreColumn), dtIVA_019.DebitoNovembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtIVA_019.DebitoNovembreColumn), value, dtIVA_019.DebitoNovembreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DebitoNovembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoNovembreColumn), dtIVA_019.DebitoNovembreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DebitoDicembre() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoDicembreColumn), dtIVA_019.DebitoDicembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtIVA_019.DebitoDicembreColumn), value, dtIVA_019.DebitoDicembreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DebitoDicembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.DebitoDicembreColumn), dtIVA_019.DebitoDicembreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleMensili() As Decimal
            Get
                ' The total is stored in its own column and is not computed. Nothing here adds up
                ' DebitoOttobre, DebitoNovembre and DebitoDicembre, so changing a monthly debit
                ' leaves this total unchanged until a caller sets it.
                Return Me.GetFieldDec(Me(dtIVA_019.TotaleMensiliColumn), dtIVA_019.TotaleMensiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtIVA_019.TotaleMensiliColumn), value, dtIVA_019.TotaleMensiliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleMensili(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.TotaleMensiliColumn), dtIVA_019.TotaleMensiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the Decimal amounts around it, this field is Long. With Option Strict Off, a
        ''' Decimal assigned here is converted implicitly using banker's rounding. For example,
        ''' 1250.75 becomes 1251 and 2.5 becomes 2.
        ''' </summary>
        Public Property IvaDebito() As Long
            Get
                Return Me.GetFieldlong(Me(dtIVA_019.IvaDebitoColumn), dtIVA_019.IvaDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Value is already a Long at this point, so the rounding described above happens
                ' at the caller's assignment, before SetField receives the number.
                Me.SetField(Me(dtIVA_019.IvaDebitoColumn), value, dtIVA_019.IvaDebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaDebito(ByVal bolNegative As Boolean) As Long
            Get
                ' Even when bolNegative is True the result stays a Long, so it cannot carry the
                ' fractional part that the Decimal amounts keep.
                Return Me.GetFieldlong(Me(dtIVA_019.IvaDebitoColumn), dtIVA_019.IvaDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AccontoIvaDovuto() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtIVA_019.AccontoIvaDovutoColumn), dtIVA_019.AccontoIvaDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A Double assigned here converts implicitly to Decimal. A value outside the
                ' Decimal range, such as 1E30, throws OverflowException at the call instead of
                ' reaching SetField.
                Me.SetField(Me(dtIVA_019.AccontoIvaDovutoColumn), value, dtIVA_019.AccontoIvaDovutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccontoIvaDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Reading through GetFieldDec rather than GetFieldlong keeps any fractional part
                ' of this amount in the result, whichever value bolNegative has.
                Return Me.GetFieldDec(Me(dtIVA_019.AccontoIvaDovutoColumn), dtIVA_019.AccontoIvaDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
