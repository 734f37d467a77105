' Adds strongly typed accessors to the row class of the ds760_357 data set, one group per column
' exposed by dt760_357. Each numeric column gets a read/write Int64 property: its getter calls
' GetFieldlong with the flag False, and its setter hands the value and column name to SetField.
' Each numeric column also gets a read-only overload that forwards a caller-chosen bolNegative
' flag to GetFieldlong. Text columns go through GetFieldString and SetField and have no overload.
' Any conversion, null or sign handling happens inside those inherited helpers; the properties
' share no state beyond the row's own cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
	Inherits DataSetBase

	Partial Public Class _760_357Row
		Inherits DataRowBase

		'rigo19
		Public Property F19_MinusvNeg() As Int64
			Get
				' Reads the cell through the row indexer and also passes the column name, so
				' GetFieldlong gets both the value and a name to work with; False is the flag
				' every parameterless numeric getter in this class uses.
				Return GetFieldlong(Me(dt760_357.F19_MinusvNegColumn), dt760_357.F19_MinusvNegColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' The value goes to SetField as given, with no sign change or range check here, so
				' a negative Int64 is handed on unchanged.
				SetField(Me(dt760_357.F19_MinusvNegColumn), value, dt760_357.F19_MinusvNegColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' VB resolves this overload by its argument list, so F19_MinusvNeg and F19_MinusvNeg(True)
		''' both compile; calling it with False makes exactly the same GetFieldlong call as the
		''' parameterless getter.
		''' </summary>
		Public ReadOnly Property F19_MinusvNeg(bolNegative As Boolean) As Int64
			Get
				' bolNegative is passed to GetFieldlong unchanged. This accessor adds no sign
				' handling of bridator own.
				Return GetFieldlong(Me(dt760_357.F19_MinusvNegColumn), dt760_357.F19_MinusvNegColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Nothing in this class computes this column from the other row 19 columns, so any total
		''' has to be written explicitly through the setter.
		''' </summary>
		Public Property F19_MinusvTOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F19_MinusvTOTColumn), dt760_357.F19_MinusvTOTColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F19_MinusvTOTColumn), value, dt760_357.F19_MinusvTOTColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' It is read-only because it takes an argument; no setter takes bolNegative, so writes
		''' always go through the parameterless property.
		''' </summary>
		Public ReadOnly Property F19_MinusvTOT(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F19_MinusvTOTColumn), dt760_357.F19_MinusvTOTColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' F20 follows the same pattern and has its own column, separate from the row 19 values
		''' above.
		''' </summary>
		Public Property F20_MinusvEsenti() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F20_MinusvEsentiColumn), dt760_357.F20_MinusvEsentiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F20_MinusvEsentiColumn), value, dt760_357.F20_MinusvEsentiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F20_MinusvEsenti(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F20_MinusvEsentiColumn), dt760_357.F20_MinusvEsentiColumn.ColumnName, bolNegative)
			End Get
		End Property

		'rigo21
		Public Property F21_AmmNoDed_c1() As Int64
			Get
				' Row 21 splits into _c1, 104 and TOT columns, and each is read and written on its
				' own.
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDed_c1Column), dt760_357.F21_AmmNoDed_c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F21_AmmNoDed_c1Column), value, dt760_357.F21_AmmNoDed_c1Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F21_AmmNoDed_c1(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDed_c1Column), dt760_357.F21_AmmNoDed_c1Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property F21_AmmNoDed104() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDed104Column), dt760_357.F21_AmmNoDed104Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F21_AmmNoDed104Column), value, dt760_357.F21_AmmNoDed104Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F21_AmmNoDed104(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDed104Column), dt760_357.F21_AmmNoDed104Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Like F19_MinusvTOT, this is stored rather than derived: changing F21_AmmNoDed_c1 or
		''' F21_AmmNoDed104 leaves it as it was.
		''' </summary>
		Public Property F21_AmmNoDedTOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDedTOTColumn), dt760_357.F21_AmmNoDedTOTColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F21_AmmNoDedTOTColumn), value, dt760_357.F21_AmmNoDedTOTColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F21_AmmNoDedTOT(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F21_AmmNoDedTOTColumn), dt760_357.F21_AmmNoDedTOTColumn.ColumnName, bolNegative)
			End Get
		End Property

		'riog23
		Public Property F23_SpeseRapp_c1() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F23_SpeseRapp_c1Column), dt760_357.F23_SpeseRapp_c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F23_SpeseRapp_c1Column), value, dt760_357.F23_SpeseRapp_c1Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F23_SpeseRapp_c1(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F23_SpeseRapp_c1Column), dt760_357.F23_SpeseRapp_c1Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property F23_SpeseRapp_c2() As Int64
			Get
				' The _c2 column is read with the same False default as _c1, so both columns of
				' row 23 come back through identical GetFieldlong calls.
				Return GetFieldlong(Me(dt760_357.F23_SpeseRapp_c2Column), dt760_357.F23_SpeseRapp_c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F23_SpeseRapp_c2Column), value, dt760_357.F23_SpeseRapp_c2Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F23_SpeseRapp_c2(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F23_SpeseRapp_c2Column), dt760_357.F23_SpeseRapp_c2Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The row 23 total is a separate column and is not recalculated from _c1 and _c2 when
		''' either one is set.
		''' </summary>
		Public Property F23_SpeseTOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F23_SpeseTOTColumn), dt760_357.F23_SpeseTOTColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F23_SpeseTOTColumn), value, dt760_357.F23_SpeseTOTColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F23_SpeseTOT(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F23_SpeseTOTColumn), dt760_357.F23_SpeseTOTColumn.ColumnName, bolNegative)
			End Get
		End Property

		'rigo24
		Public Property F24_SpManutenzione() As Int64
			Get
				' Row 24 has just this one column, so the parameterless getter and the bolNegative
				' overload are the only ways to read it.
				Return GetFieldlong(Me(dt760_357.F24_SpManutenzioneColumn), dt760_357.F24_SpManutenzioneColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F24_SpManutenzioneColumn), value, dt760_357.F24_SpManutenzioneColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F24_SpManutenzione(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F24_SpManutenzioneColumn), dt760_357.F24_SpManutenzioneColumn.ColumnName, bolNegative)
			End Get
		End Property

		'rigo25 sottorigo elimitato dalla getione
		Public Property F25_Art105_c1() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F25_Art105_c1Column), dt760_357.F25_Art105_c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F25_Art105_c1Column), value, dt760_357.F25_Art105_c1Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F25_Art105_c1(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F25_Art105_c1Column), dt760_357.F25_Art105_c1Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The suffixes differ in both article number and column index, but the accessor code is
		''' the same as for F25_Art105_c1; only the dt760_357 column object changes.
		''' </summary>
		Public Property F25_Art106_c2() As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F25_Art106_c2Column), dt760_357.F25_Art106_c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F25_Art106_c2Column), value, dt760_357.F25_Art106_c2Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F25_Art106_c2(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F25_Art106_c2Column), dt760_357.F25_Art106_c2Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property F25_AccSvalTOT() As Int64
			Get
				' The row 25 total is read with its own column object, independent of the two
				' columns above it.
				Return GetFieldlong(Me(dt760_357.F25_AccSvalTOTColumn), dt760_357.F25_AccSvalTOTColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F25_AccSvalTOTColumn), value, dt760_357.F25_AccSvalTOTColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F25_AccSvalTOT(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F25_AccSvalTOTColumn), dt760_357.F25_AccSvalTOTColumn.ColumnName, bolNegative)
			End Get
		End Property

		'rigo27
		Public Property F27_SpEccQuotaDed() As Int64
			Get
				' Row 27 has one column, so there is no total here to keep in step with it.
				Return GetFieldlong(Me(dt760_357.F27_SpEccQuotaDedColumn), dt760_357.F27_SpEccQuotaDedColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F27_SpEccQuotaDedColumn), value, dt760_357.F27_SpEccQuotaDedColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F27_SpEccQuotaDed(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F27_SpEccQuotaDedColumn), dt760_357.F27_SpEccQuotaDedColumn.ColumnName, bolNegative)
			End Get
		End Property

		'rigo28

		Public Property F28_DiffCambiAum() As Int64
			Get
				' Row 28 follows the same single-column pattern as row 24.
				Return GetFieldlong(Me(dt760_357.F28_DiffCambiAumColumn), dt760_357.F28_DiffCambiAumColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F28_DiffCambiAumColumn), value, dt760_357.F28_DiffCambiAumColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F28_DiffCambiAum(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F28_DiffCambiAumColumn), dt760_357.F28_DiffCambiAumColumn.ColumnName, bolNegative)
			End Get
		End Property


		'riga31 rigo aggiuntivo "Informazioni relative ad altre minusvalie“  sottorigo elimitato dalla getione
		Public Property F31_VarAumCod01() As String
			Get
				' GetFieldString takes no sign flag, which is why text columns such as this code
				' have no bolNegative overload.
				Return GetFieldString(Me(dt760_357.F31_VarAumCod01Column), dt760_357.F31_VarAumCod01Column.ColumnName)
			End Get
			Set(ByVal value As String)
				' The same SetField name serves text and numbers; the overload that runs depends
				' on the static type of value, here String.
				SetField(Me(dt760_357.F31_VarAumCod01Column), value, dt760_357.F31_VarAumCod01Column.ColumnName)
			End Set
		End Property
		'rigo31 colonna 2
		Public Property F31_VarAumVal01() As Int64
			Get
				' The value for column 2 lives in bridator own column, separate from the code above.
				' Nothing here ties the two together, so setting one leaves the other as it was.
				Return GetFieldlong(Me(dt760_357.F31_VarAumVal01Column), dt760_357.F31_VarAumVal01Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' Writing the value touches only its own column, so F31_VarAumCod01 keeps whatever
				' code it already held.
				SetField(Me(dt760_357.F31_VarAumVal01Column), value, dt760_357.F31_VarAumVal01Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F31_VarAumVal01(bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_357.F31_VarAumVal01Column), dt760_357.F31_VarAumVal01Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Per the column notes, Cod01 is column 1, Val01 column 2, Cod03 column 3 and Val03 column
		''' 4, so the suffixes 01 and 03 mark the first column of each code/value pair.
		''' </summary>
		Public Property F31_VarAumCod03() As String
			Get
				Return GetFieldString(Me(dt760_357.F31_VarAumCod03Column), dt760_357.F31_VarAumCod03Column.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_357.F31_VarAumCod03Column), value, dt760_357.F31_VarAumCod03Column.ColumnName)
			End Set
		End Property
		'rigo31 colonna 4
		Public Property F31_VarAumVal03() As Int64
			Get
				' Column 4 is read with the False default, in the same way as its partner value in
				' column 2.
				Return GetFieldlong(Me(dt760_357.F31_VarAumVal03Column), dt760_357.F31_VarAumVal03Column.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_357.F31_VarAumVal03Column), value, dt760_357.F31_VarAumVal03Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F31_VarAumVal03(bolNegative As Boolean) As Int64
			Get
				' The last overload forwards bolNegative exactly as the other numeric overloads
				' do.
				Return GetFieldlong(Me(dt760_357.F31_VarAumVal03Column), dt760_357.F31_VarAumVal03Column.ColumnName, bolNegative)
			End Get
		End Property
	End Class

End Class
