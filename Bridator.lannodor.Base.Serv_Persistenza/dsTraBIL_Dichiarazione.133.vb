' Exposes typed accessors over the cells of a _BIL_008 row in the dsTraBIL_Dichiarazione dataset,
' covering decimal rates, short flags, long amounts and free text. Every property reads or writes
' through the row's indexer, keyed by a column object held on dtBIL_008, and hands the raw cell
' value plus that column's name to a helper inherited from DataRowBase: GetFieldDec,
' GetFieldShort, GetFieldlong or GetFieldString for reads, SetField for writes. Each Decimal and
' Long field also has a read-only overload taking bolNegative, which forwards that flag to the
' same read helper. The shown members keep no state of their own and need no particular call
' order, since each access goes straight to the underlying cell.
Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "_BIL_008Row"
	Partial Public Class _BIL_008Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' The getter indexes the row with the DataColumn object itself. The column name is passed
        ''' separately, only as a second argument to the helper, so both refer to the same column
        ''' definition.
        ''' </summary>
        Public Property AliqDiffTempDedPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqDiffTempDedPrecColumn), dtBIL_008.AliqDiffTempDedPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the current cell content, the new value and the column name
                ' together. Any conversion, validation or change tracking on write is decided
                ' inside that helper, not here.
                Me.SetField(Me(dtBIL_008.AliqDiffTempDedPrecColumn), value, dtBIL_008.AliqDiffTempDedPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows this parameterized read-only property to share its name with the
        ''' read-write one. Callers pick it by writing AliqDiffTempDedPrec(True) or
        ''' AliqDiffTempDedPrec(False). It has no setter, so writes go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property AliqDiffTempDedPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Identical to the plain getter except that bolNegative is forwarded as a third
                ' argument to GetFieldDec. The shown code neither tests nor applies the flag
                ' itself.
                Return Me.GetFieldDec(Me(dtBIL_008.AliqDiffTempDedPrecColumn), dtBIL_008.AliqDiffTempDedPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag columns are typed Short rather than Boolean, so callers compare numeric values.
        ''' Nothing here restricts which Short values may be stored.
        ''' </summary>
        Public Property FlagAliqDiffTempDedP() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.FlagAliqDiffTempDedPColumn), dtBIL_008.FlagAliqDiffTempDedPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.FlagAliqDiffTempDedPColumn), value, dtBIL_008.FlagAliqDiffTempDedPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same Short pattern, with reads through GetFieldShort and writes through
        ''' SetField.
        ''' </summary>
        Public Property FlagAliqUtiPerdPrec() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.FlagAliqUtiPerdPrecColumn), dtBIL_008.FlagAliqUtiPerdPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.FlagAliqUtiPerdPrecColumn), value, dtBIL_008.FlagAliqUtiPerdPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Decimal field, read through GetFieldDec, so fractional rates pass through without
        ''' rounding in this property.
        ''' </summary>
        Public Property AliqUtiPerdPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqUtiPerdPrecColumn), dtBIL_008.AliqUtiPerdPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtBIL_008.AliqUtiPerdPrecColumn), value, dtBIL_008.AliqUtiPerdPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that forwards bolNegative to GetFieldDec for AliqUtiPerdPrec.
        ''' </summary>
        Public ReadOnly Property AliqUtiPerdPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqUtiPerdPrecColumn), dtBIL_008.AliqUtiPerdPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagAliqAbbattiPrec() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.FlagAliqAbbattiPrecColumn), dtBIL_008.FlagAliqAbbattiPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.FlagAliqAbbattiPrecColumn), value, dtBIL_008.FlagAliqAbbattiPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal read-write pattern as the other rate fields in this row.
        ''' </summary>
        Public Property AliqAbbattiPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqAbbattiPrecColumn), dtBIL_008.AliqAbbattiPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtBIL_008.AliqAbbattiPrecColumn), value, dtBIL_008.AliqAbbattiPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for AliqAbbattiPrec, matching the other Decimal overloads.
        ''' </summary>
        Public ReadOnly Property AliqAbbattiPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqAbbattiPrecColumn), dtBIL_008.AliqAbbattiPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagAliqEffIresPrec() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.FlagAliqEffIresPrecColumn), dtBIL_008.FlagAliqEffIresPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.FlagAliqEffIresPrecColumn), value, dtBIL_008.FlagAliqEffIresPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Decimal field with a bolNegative overload below, like the other rate columns in this
        ''' row.
        ''' </summary>
        Public Property AliqEffIresPrec() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqEffIresPrecColumn), dtBIL_008.AliqEffIresPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtBIL_008.AliqEffIresPrecColumn), value, dtBIL_008.AliqEffIresPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqEffIresPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.AliqEffIresPrecColumn), dtBIL_008.AliqEffIresPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns go through GetFieldString. In this row, only Decimal and Long fields get
        ''' a bolNegative overload; String and Short fields have none.
        ''' </summary>
        Public Property CommImposte() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_008.CommImposteColumn), dtBIL_008.CommImposteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_008.CommImposteColumn), value, dtBIL_008.CommImposteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed Short and read with GetFieldShort, even though the name lacks the Flag prefix used
        ''' by the other Short fields.
        ''' </summary>
        Public Property DaImpostePerd() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.DaImpostePerdColumn), dtBIL_008.DaImpostePerdColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.DaImpostePerdColumn), value, dtBIL_008.DaImpostePerdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned as text through GetFieldString, not as a numeric flag.
        ''' </summary>
        Public Property CheckAnnoPrec() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_008.CheckAnnoPrecColumn), dtBIL_008.CheckAnnoPrecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_008.CheckAnnoPrecColumn), value, dtBIL_008.CheckAnnoPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long amounts read through GetFieldlong. Visual Basic is case-insensitive, so the
        ''' lower-case spelling resolves to the base helper as written.
        ''' </summary>
        Public Property PFCorAmmEs() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmEsColumn), dtBIL_008.PFCorAmmEsColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_008.PFCorAmmEsColumn), value, dtBIL_008.PFCorAmmEsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong, mirroring the Decimal overloads for whole-number
        ''' fields.
        ''' </summary>
        Public ReadOnly Property PFCorAmmEs(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmEsColumn), dtBIL_008.PFCorAmmEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long read-write pattern as PFCorAmmEs, bound to its own column.
        ''' </summary>
        Public Property PFCorAmmPre() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmPreColumn), dtBIL_008.PFCorAmmPreColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_008.PFCorAmmPreColumn), value, dtBIL_008.PFCorAmmPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PFCorAmmPre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmPreColumn), dtBIL_008.PFCorAmmPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Long total column with a bolNegative overload, like the other PFCor Long fields.
        ''' </summary>
        Public Property PFCorTotPerFisc() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorTotPerFiscColumn), dtBIL_008.PFCorTotPerFiscColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_008.PFCorTotPerFiscColumn), value, dtBIL_008.PFCorTotPerFiscColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PFCorTotPerFisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorTotPerFiscColumn), dtBIL_008.PFCorTotPerFiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Long field, read through GetFieldlong and written through SetField.
        ''' </summary>
        Public Property PFCorAmmNuovo() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmNuovoColumn), dtBIL_008.PFCorAmmNuovoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_008.PFCorAmmNuovoColumn), value, dtBIL_008.PFCorAmmNuovoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PFCorAmmNuovo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorAmmNuovoColumn), dtBIL_008.PFCorAmmNuovoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its Long PFCor neighbours, this field is Decimal. Its reads go through
        ''' GetFieldDec, and its overload forwards bolNegative to that helper rather than to
        ''' GetFieldlong.
        ''' </summary>
        Public Property PFCorPerNuovo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.PFCorPerNuovoColumn), dtBIL_008.PFCorPerNuovoColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dtBIL_008.PFCorPerNuovoColumn), value, dtBIL_008.PFCorPerNuovoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PFCorPerNuovo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtBIL_008.PFCorPerNuovoColumn), dtBIL_008.PFCorPerNuovoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Back to Long, so values assigned here must be whole numbers of the Long range.
        ''' </summary>
        Public Property PFCorImpNuovo() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorImpNuovoColumn), dtBIL_008.PFCorImpNuovoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dtBIL_008.PFCorImpNuovoColumn), value, dtBIL_008.PFCorImpNuovoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PFCorImpNuovo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.PFCorImpNuovoColumn), dtBIL_008.PFCorImpNuovoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A free-text column, read with GetFieldString, with no overload.
        ''' </summary>
        Public Property CommCE() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_008.CommCEColumn), dtBIL_008.CommCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_008.CommCEColumn), value, dtBIL_008.CommCEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Short column with no bolNegative overload. Callers read and assign its numeric value
        ''' directly.
        ''' </summary>
        Public Property EscludiAGeo() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.EscludiAGeoColumn), dtBIL_008.EscludiAGeoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.EscludiAGeoColumn), value, dtBIL_008.EscludiAGeoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short pattern as EscludiAGeo, bound to EscludiProvColumn. It is the last accessor
        ''' in this part of the row class.
        ''' </summary>
        Public Property EscludiProv() As Short
            Get
                Return Me.GetFieldShort(Me(dtBIL_008.EscludiProvColumn), dtBIL_008.EscludiProvColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dtBIL_008.EscludiProvColumn), value, dtBIL_008.EscludiProvColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
