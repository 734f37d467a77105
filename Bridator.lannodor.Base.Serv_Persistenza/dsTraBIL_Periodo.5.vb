' The _BIL_001Row nested class exposes columns of the BIL_001 table as strongly typed properties
' on a row that inherits the framework's DataRowBase. Each getter passes the column's current cell
' value and its column name to GetFieldString or GetFieldShort of the base row, and each setter
' passes the current cell, the new value and the column name to the generic SetField. All column
' objects are reached through dtBIL_001. Only TipoDich checks its value before writing; every
' other setter forwards the value unchanged.
Partial Public Class dsTraBIL_Periodo
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _BIL_001Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' The same accessor pattern repeats for every column below: the indexer Me(column) reads
		''' the current cell first, and the column name is passed alongside so the base helpers know
		''' which field they are handling.
		''' </summary>
		Public Property Denom1() As String
			Get
				' Conversion of the raw cell to a String, including how an empty cell is returned,
				' is left to GetFieldString in the base row class.
				Return Me.GetFieldString(Me(dtBIL_001.Denom1Column), dtBIL_001.Denom1Column.ColumnName)
			End Get

			Set(ByVal value As String)
				' The existing cell value is passed together with the new value, so SetField
				' receives both the old and new contents of the field.
				Me.SetField(Of String)(Me(dtBIL_001.Denom1Column), value, dtBIL_001.Denom1Column.ColumnName)
			End Set
		End Property

		Public Property Filler01() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.Filler01Column), dtBIL_001.Filler01Column.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.Filler01Column), value, dtBIL_001.Filler01Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Numeric flag and code columns such as this one are typed as Short and go through
		''' GetFieldShort and SetField(Of Short) instead of the string helpers.
		''' </summary>
		Public Property ReddIrap() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.ReddIrapColumn), dtBIL_001.ReddIrapColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				Me.SetField(Of Short)(Me(dtBIL_001.ReddIrapColumn), value, dtBIL_001.ReddIrapColumn.ColumnName)
			End Set
		End Property

		Public Property TipoDich() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.TipoDichColumn), dtBIL_001.TipoDichColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				' The check is a substring test on the text of the value. For 3, "3" occurs in the
				' list and the value is accepted. For 7 or 12 the text is not found and the value
				' is rejected. Negative values are rejected too, because their text starts with
				' "-". As a result, only 0 through 5 pass.
				If Not "0|1|2|3|4|5".Contains(value.ToString) Then
					' A rejected value is reported to the user in a modal dialog rather than by
					' throwing an exception, so the calling code carries on without knowing the
					' assignment failed.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella BIL_001", value.ToString))
					' Leaving the setter here skips SetField, so the column keeps whatever value
					' it held before the rejected assignment.
					Exit Property
				End If
				' This line is reached only for values 0 to 5, after the check above has passed.
				Me.SetField(Of Short)(Me(dtBIL_001.TipoDichColumn), value, dtBIL_001.TipoDichColumn.ColumnName)
			End Set
		End Property

		Public Property TipoDichIrap() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.TipoDichIrapColumn), dtBIL_001.TipoDichIrapColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				' Unlike TipoDich, this setter applies no range check, so any Short value is
				' written to the row.
				Me.SetField(Of Short)(Me(dtBIL_001.TipoDichIrapColumn), value, dtBIL_001.TipoDichIrapColumn.ColumnName)
			End Set
		End Property

		Public Property TipoDichCNM() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.TipoDichCNMColumn), dtBIL_001.TipoDichCNMColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				' No allowed-value list is enforced here either, so any Short reaches the column.
				Me.SetField(Of Short)(Me(dtBIL_001.TipoDichCNMColumn), value, dtBIL_001.TipoDichCNMColumn.ColumnName)
			End Set
		End Property

		Public Property TipoDichSemp770() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.TipoDichSemp770Column), dtBIL_001.TipoDichSemp770Column.ColumnName)
			End Get

			Set(ByVal value As Short)
				' This value is written without validation, the same way as the other Short
				' setters that follow TipoDich.
				Me.SetField(Of Short)(Me(dtBIL_001.TipoDichSemp770Column), value, dtBIL_001.TipoDichSemp770Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This column is typed as String, so any text, including an empty string, is forwarded to
		''' SetField as it is.
		''' </summary>
		Public Property CorrIntParz770() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.CorrIntParz770Column), dtBIL_001.CorrIntParz770Column.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.CorrIntParz770Column), value, dtBIL_001.CorrIntParz770Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ImpDal and ImpAl hold their values as String, and these accessors do no parsing or
		''' ordering check between the two.
		''' </summary>
		Public Property ImpDal() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.ImpDalColumn), dtBIL_001.ImpDalColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.ImpDalColumn), value, dtBIL_001.ImpDalColumn.ColumnName)
			End Set
		End Property

		Public Property ImpAl() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.ImpAlColumn), dtBIL_001.ImpAlColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.ImpAlColumn), value, dtBIL_001.ImpAlColumn.ColumnName)
			End Set
		End Property

		Public Property Simulazione() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.SimulazioneColumn), dtBIL_001.SimulazioneColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.SimulazioneColumn), value, dtBIL_001.SimulazioneColumn.ColumnName)
			End Set
		End Property

		Public Property PrgTipoDichCNM() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.PrgTipoDichCNMColumn), dtBIL_001.PrgTipoDichCNMColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				' This setter applies no range check, matching the other progressive Short
				' setters.
				Me.SetField(Of Short)(Me(dtBIL_001.PrgTipoDichCNMColumn), value, dtBIL_001.PrgTipoDichCNMColumn.ColumnName)
			End Set
		End Property

		Public Property PrgTipoDichIrap() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.PrgTipoDichIrapColumn), dtBIL_001.PrgTipoDichIrapColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				Me.SetField(Of Short)(Me(dtBIL_001.PrgTipoDichIrapColumn), value, dtBIL_001.PrgTipoDichIrapColumn.ColumnName)
			End Set
		End Property

		Public Property PrgTipoDichRed() As Short
			Get
				Return Me.GetFieldShort(Me(dtBIL_001.PrgTipoDichRedColumn), dtBIL_001.PrgTipoDichRedColumn.ColumnName)
			End Get

			Set(ByVal value As Short)
				Me.SetField(Of Short)(Me(dtBIL_001.PrgTipoDichRedColumn), value, dtBIL_001.PrgTipoDichRedColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The date and time columns DatVarOmn and OraVarOmn are typed as String, so their format
		''' is not checked here and depends on whatever text the caller supplies.
		''' </summary>
		Public Property DatVarOmn() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.DatVarOmnColumn), dtBIL_001.DatVarOmnColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.DatVarOmnColumn), value, dtBIL_001.DatVarOmnColumn.ColumnName)
			End Set
		End Property

		Public Property OraVarOmn() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.OraVarOmnColumn), dtBIL_001.OraVarOmnColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.OraVarOmnColumn), value, dtBIL_001.OraVarOmnColumn.ColumnName)
			End Set
		End Property

		Public Property CodAnag() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.CodAnagColumn), dtBIL_001.CodAnagColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				' The code is stored as given, and this accessor does not check it for uniqueness
				' or length.
				Me.SetField(Of String)(Me(dtBIL_001.CodAnagColumn), value, dtBIL_001.CodAnagColumn.ColumnName)
			End Set
		End Property

		Public Property NoGestAnag() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.NoGestAnagColumn), dtBIL_001.NoGestAnagColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.NoGestAnagColumn), value, dtBIL_001.NoGestAnagColumn.ColumnName)
			End Set
		End Property

		Public Property CodComLeg() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.CodComLegColumn), dtBIL_001.CodComLegColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				' The code column and its companion text column ComLeg are set independently, so
				' nothing here keeps them consistent with each other.
				Me.SetField(Of String)(Me(dtBIL_001.CodComLegColumn), value, dtBIL_001.CodComLegColumn.ColumnName)
			End Set
		End Property

		Public Property ComLeg() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.ComLegColumn), dtBIL_001.ComLegColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.ComLegColumn), value, dtBIL_001.ComLegColumn.ColumnName)
			End Set
		End Property

		Public Property ProLeg() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.ProLegColumn), dtBIL_001.ProLegColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.ProLegColumn), value, dtBIL_001.ProLegColumn.ColumnName)
			End Set
		End Property

		Public Property IndLeg() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.IndLegColumn), dtBIL_001.IndLegColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.IndLegColumn), value, dtBIL_001.IndLegColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The value is kept as a String, so leading zeros in the text are preserved rather than
		''' lost to a numeric conversion.
		''' </summary>
		Public Property CapLeg() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.CapLegColumn), dtBIL_001.CapLegColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.CapLegColumn), value, dtBIL_001.CapLegColumn.ColumnName)
			End Set
		End Property

		Public Property PreTel() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.PreTelColumn), dtBIL_001.PreTelColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.PreTelColumn), value, dtBIL_001.PreTelColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The prefix and number are stored in separate columns and are never combined by these
		''' accessors.
		''' </summary>
		Public Property NumTel() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.NumTelColumn), dtBIL_001.NumTelColumn.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.NumTelColumn), value, dtBIL_001.NumTelColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The code and its description DesPro1 are separate fields, and setting one does not
		''' update the other.
		''' </summary>
		Public Property CodPro1() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.CodPro1Column), dtBIL_001.CodPro1Column.ColumnName)
			End Get

			Set(ByVal value As String)
				Me.SetField(Of String)(Me(dtBIL_001.CodPro1Column), value, dtBIL_001.CodPro1Column.ColumnName)
			End Set
		End Property

		Public Property DesPro1() As String
			Get
				Return Me.GetFieldString(Me(dtBIL_001.DesPro1Column), dtBIL_001.DesPro1Column.ColumnName)
			End Get

			Set(ByVal value As String)
				' This is the last accessor in this part of the row class, and it uses the same
				' string SetField path as the others.
				Me.SetField(Of String)(Me(dtBIL_001.DesPro1Column), value, dtBIL_001.DesPro1Column.ColumnName)
			End Set
		End Property
	End Class
End Class
