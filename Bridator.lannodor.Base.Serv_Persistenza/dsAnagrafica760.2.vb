' Typed accessors for one row of the 760_001 table in the dsAnagrafica760 data set. Each property
' reads through the base row's GetFieldString or GetFieldShort and writes through SetField,
' passing the column object taken from dt760_001 together with that column's name. Four Short
' properties (TipoDich, TipoDich_CNM, Stato and TipoDich_IRAP) check the new value against a
' pipe-separated list of allowed codes before writing, and show a message box instead of storing
' when the value is not in the list. Every other setter writes without any check, so callers must
' enforce any range rules for those columns.
Partial Public Class dsAnagrafica760

	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_001Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public Property ScaForn_CNM() As String
			Get
				' Me(column) reads the row's current raw value, and the base helper receives it
				' along with the column name; every accessor below repeats this lookup through
				' dt760_001.
				Return Me.GetFieldString(Me(Me.dt760_001.ScaForn_CNMColumn), Me.dt760_001.ScaForn_CNMColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.ScaForn_CNMColumn), value, Me.dt760_001.ScaForn_CNMColumn.ColumnName)
			End Set
		End Property

		Public Property TipoDich() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.TipoDichColumn), Me.dt760_001.TipoDichColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The test is a substring search on the value's text, not a parse: 3 gives "3",
				' which is found, while -1 gives "-1" and 10 gives "10", neither of which appears
				' in "0|1|2|3|4|5", so only the single digits 0 to 5 pass.
				If "0|1|2|3|4|5".Contains(value.ToString()) Then
					Me.SetField(Me(Me.dt760_001.TipoDichColumn), value, Me.dt760_001.TipoDichColumn.ColumnName)
				Else
					' A rejected value only raises a modal message. No exception is thrown and the
					' column keeps its previous value, so a caller can detect the refusal only by
					' reading the property back.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 760_001", value.ToString()))
				End If
			End Set
		End Property

		Public Property TipoDich_CNM() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.TipoDich_CNMColumn), Me.dt760_001.TipoDich_CNMColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' Same substring rule as TipoDich: for example, 5 passes, while 6 is refused and
				' the stored TipoDich_CNM stays unchanged.
				If "0|1|2|3|4|5".Contains(value.ToString()) Then
					Me.SetField(Me(Me.dt760_001.TipoDich_CNMColumn), value, Me.dt760_001.TipoDich_CNMColumn.ColumnName)
				Else
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_CNM della tabella 760_001", value.ToString()))
				End If
			End Set
		End Property

		Public Property Stato() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.StatoColumn), Me.dt760_001.StatoColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' Stato has a narrower list that starts at 1. Assigning 0 gives "0", which is not
				' in "1|2|3|4", so the message is shown and nothing is written; 4 is the largest
				' code accepted.
				If "1|2|3|4".Contains(value.ToString()) Then
					Me.SetField(Me(Me.dt760_001.StatoColumn), value, Me.dt760_001.StatoColumn.ColumnName)
				Else
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Stato della tabella 760_001", value.ToString()))
				End If
			End Set
		End Property

		Public Property TipoDich_IRAP() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.TipoDich_IRAPColumn), Me.dt760_001.TipoDich_IRAPColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The IRAP return type uses the same 0 to 5 list as TipoDich. Each text is
				' checked on bridator own, so the three lists must be edited one by one if the
				' allowed codes change.
				If "0|1|2|3|4|5".Contains(value.ToString()) Then
					Me.SetField(Me(Me.dt760_001.TipoDich_IRAPColumn), value, Me.dt760_001.TipoDich_IRAPColumn.ColumnName)
				Else
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_IRAP della tabella 760_001", value.ToString()))
				End If
			End Set
		End Property

		''' <summary>
		''' KEYCAF_IRAP is stored as a String, and the setter checks neither its length nor its
		''' content.
		''' </summary>
		Public Property KEYCAF_IRAP() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.KEYCAF_IRAPColumn), Me.dt760_001.KEYCAF_IRAPColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.KEYCAF_IRAPColumn), value, Me.dt760_001.KEYCAF_IRAPColumn.ColumnName)
			End Set
		End Property

		Public Property PrgForn_IRAP() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.PrgForn_IRAPColumn), Me.dt760_001.PrgForn_IRAPColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.PrgForn_IRAPColumn), value, Me.dt760_001.PrgForn_IRAPColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Unlike TipoDich, PrgTipoDichRed and the other plain Short properties that follow accept
		''' any Short value, including 0 and negatives, because the setter calls SetField directly.
		''' </summary>
		Public Property PrgTipoDichRed() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichRedColumn), Me.dt760_001.PrgTipoDichRedColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.PrgTipoDichRedColumn), value, Me.dt760_001.PrgTipoDichRedColumn.ColumnName)
			End Set
		End Property

		Public Property ReddIrap() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.ReddIrapColumn), Me.dt760_001.ReddIrapColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.ReddIrapColumn), value, Me.dt760_001.ReddIrapColumn.ColumnName)
			End Set
		End Property

		Public Property PrgTipoDichIrap() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichIrapColumn), Me.dt760_001.PrgTipoDichIrapColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.PrgTipoDichIrapColumn), value, Me.dt760_001.PrgTipoDichIrapColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' TipoDichSemp770 is not checked against a code list, even though its name resembles
		''' TipoDich; any Short value reaches SetField.
		''' </summary>
		Public Property TipoDichSemp770() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.TipoDichSemp770Column), Me.dt760_001.TipoDichSemp770Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.TipoDichSemp770Column), value, Me.dt760_001.TipoDichSemp770Column.ColumnName)
			End Set
		End Property

		Public Property CorrIntParz770() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.CorrIntParz770Column), Me.dt760_001.CorrIntParz770Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.CorrIntParz770Column), value, Me.dt760_001.CorrIntParz770Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' IniPer and FinPer are separate String columns; nothing here compares the two values or
		''' checks their format.
		''' </summary>
		Public Property IniPer() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.IniPerColumn), Me.dt760_001.IniPerColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.IniPerColumn), value, Me.dt760_001.IniPerColumn.ColumnName)
			End Set
		End Property

		Public Property FinPer() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.FinPerColumn), Me.dt760_001.FinPerColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.FinPerColumn), value, Me.dt760_001.FinPerColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Simulazione is a String, so any flag-like meaning and its allowed values are left to the
		''' code that sets it.
		''' </summary>
		Public Property Simulazione() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.SimulazioneColumn), Me.dt760_001.SimulazioneColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.SimulazioneColumn), value, Me.dt760_001.SimulazioneColumn.ColumnName)
			End Set
		End Property

		Public Property PrgTipoDichCNM() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichCNMColumn), Me.dt760_001.PrgTipoDichCNMColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.PrgTipoDichCNMColumn), value, Me.dt760_001.PrgTipoDichCNMColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' StatoTelDich is written without the 1 to 4 check that Stato applies, so a value such as
		''' 0 is stored as given; the same holds for the Irap and CNM variants below.
		''' </summary>
		Public Property StatoTelDich() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichColumn), Me.dt760_001.StatoTelDichColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.StatoTelDichColumn), value, Me.dt760_001.StatoTelDichColumn.ColumnName)
			End Set
		End Property

		Public Property StatoTelDichIrap() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichIrapColumn), Me.dt760_001.StatoTelDichIrapColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.StatoTelDichIrapColumn), value, Me.dt760_001.StatoTelDichIrapColumn.ColumnName)
			End Set
		End Property

		Public Property StatoTelDichCNM() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichCNMColumn), Me.dt760_001.StatoTelDichCNMColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dt760_001.StatoTelDichCNMColumn), value, Me.dt760_001.StatoTelDichCNMColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CodFis and ParIva are plain strings with no length or format validation in this row
		''' class.
		''' </summary>
		Public Property CodFis() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.CodFisColumn), Me.dt760_001.CodFisColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.CodFisColumn), value, Me.dt760_001.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property ParIva() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.ParIvaColumn), Me.dt760_001.ParIvaColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.ParIvaColumn), value, Me.dt760_001.ParIvaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' DatAppBil and DatTermine are kept as String, so any conversion to another type is left
		''' to the code that reads or writes them.
		''' </summary>
		Public Property DatAppBil() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.DatAppBilColumn), Me.dt760_001.DatAppBilColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.DatAppBilColumn), value, Me.dt760_001.DatAppBilColumn.ColumnName)
			End Set
		End Property

		Public Property DatTermine() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.DatTermineColumn), Me.dt760_001.DatTermineColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.DatTermineColumn), value, Me.dt760_001.DatTermineColumn.ColumnName)
			End Set
		End Property

		Public Property TelefonoS() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.TelefonoSColumn), Me.dt760_001.TelefonoSColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.TelefonoSColumn), value, Me.dt760_001.TelefonoSColumn.ColumnName)
			End Set
		End Property

		Public Property Fax() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.FaxColumn), Me.dt760_001.FaxColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.FaxColumn), value, Me.dt760_001.FaxColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Denom1 and Denom2 are two independent String columns; the row neither joins nor splits
		''' them.
		''' </summary>
		Public Property Denom1() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.Denom1Column), Me.dt760_001.Denom1Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.Denom1Column), value, Me.dt760_001.Denom1Column.ColumnName)
			End Set
		End Property

		Public Property Denom2() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.Denom2Column), Me.dt760_001.Denom2Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.Denom2Column), value, Me.dt760_001.Denom2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' EMail, like TelefonoS and Fax, is stored as given, without any format check.
		''' </summary>
		Public Property EMail() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_001.EMailColumn), Me.dt760_001.EMailColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dt760_001.EMailColumn), value, Me.dt760_001.EMailColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
