' Gives the row type of table 760_027 typed properties, each reading or writing one column of
' dt760_027. Each getter passes the row's value for its column, taken through the default indexer,
' together with the column name to a base helper (GetFieldlong, GetFieldDec or GetFieldShort),
' which turns it into the property's type. Each setter hands the new value and the column name to
' the base SetField. Most Long and Decimal columns come in pairs: a read-write property that calls
' the helper with bolNegative set to False, and a read-only overload that passes the caller's flag
' through. The row itself is the only state, so the properties need no particular call order.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_027
	Inherits DataSetBase

	Partial Public Class _760_027Row
		Inherits DataRowBase

		''' <summary>
		''' Read-write half of the pair. The getter fixes the third argument of GetFieldlong to
		''' False, so it returns the same as the overload below called with False.
		''' </summary>
		Public Property N14HImpEst() As Long
			Get
				' Me(column) looks up the cell by its DataColumn object. ColumnName is then passed
				' separately, so both refer to the same column and must stay in step if either is
				' changed.
				Return MyBase.GetFieldlong(Me(dt760_027.N14HImpEstColumn), dt760_027.N14HImpEstColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Writes go through the base SetField instead of assigning Me(column) directly.
				' Any handling the base class attaches to writes therefore also applies to this
				' column.
				MyBase.SetField(Me(dt760_027.N14HImpEstColumn), value, dt760_027.N14HImpEstColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Overloading by parameter means N14HImpEst and N14HImpEst(True) read the same cell. Only
		''' the flag given to GetFieldlong differs. Whatever bolNegative changes happens inside the
		''' base helper. Being ReadOnly, this form has no setter, so writes always go through the
		''' parameterless property.
		''' </summary>
		Public ReadOnly Property N14HImpEst(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14HImpEstColumn), dt760_027.N14HImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern as N14HImpEst, for the N14FImpEst column. Its getter passes False, and its
		''' overload below forwards the flag.
		''' </summary>
		Public Property N14FImpEst() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14FImpEstColumn), dt760_027.N14FImpEstColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N14FImpEstColumn), value, dt760_027.N14FImpEstColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N14FImpEst(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14FImpEstColumn), dt760_027.N14FImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Each property name matches its dt760_027 column accessor without the Column suffix
		''' (N14Fondi and N14FondiColumn). Renaming one side means updating every reference in both
		''' accessors of the pair.
		''' </summary>
		Public Property N14Fondi() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14FondiColumn), dt760_027.N14FondiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N14FondiColumn), value, dt760_027.N14FondiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N14Fondi(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14FondiColumn), dt760_027.N14FondiColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Reads and writes N14ImpEst. It is independent of N14HImpEst and N14FImpEst; nothing here
		''' adds the three together or checks one against another.
		''' </summary>
		Public Property N14ImpEst() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14ImpEstColumn), dt760_027.N14ImpEstColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N14ImpEstColumn), value, dt760_027.N14ImpEstColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N14ImpEst(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14ImpEstColumn), dt760_027.N14ImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' N14 is stored as its own column. No value is derived from the N14 sub-columns above, so
		''' callers must keep any totals in step themselves.
		''' </summary>
		Public Property N14() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14Column), dt760_027.N14Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N14Column), value, dt760_027.N14Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N14(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N14Column), dt760_027.N14Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Holds N15Comp as a Long. The value passes through unchanged apart from whatever
		''' GetFieldlong and SetField do.
		''' </summary>
		Public Property N15Comp() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15CompColumn), dt760_027.N15CompColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N15CompColumn), value, dt760_027.N15CompColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N15Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15CompColumn), dt760_027.N15CompColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same get/set pairing for N15TerzoSettore. Only the column object and its name change
		''' from the members above.
		''' </summary>
		Public Property N15TerzoSettore() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15TerzoSettoreColumn), dt760_027.N15TerzoSettoreColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N15TerzoSettoreColumn), value, dt760_027.N15TerzoSettoreColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N15TerzoSettore(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15TerzoSettoreColumn), dt760_027.N15TerzoSettoreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N15() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15Column), dt760_027.N15Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N15Column), value, dt760_027.N15Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N15(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N15Column), dt760_027.N15Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The suffix after the underscore is part of the column name itself (N16_S174c4Column). It
		''' is not split or parsed anywhere in this class.
		''' </summary>
		Public Property N16_S174c4() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N16_S174c4Column), dt760_027.N16_S174c4Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N16_S174c4Column), value, dt760_027.N16_S174c4Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N16_S174c4(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N16_S174c4Column), dt760_027.N16_S174c4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N16() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N16Column), dt760_027.N16Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N16Column), value, dt760_027.N16Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N16(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N16Column), dt760_027.N16Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Reads and writes N17DiCui through the same Long helpers as the other N-columns, with the
		''' usual bolNegative overload.
		''' </summary>
		Public Property N17DiCui() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N17DiCuiColumn), dt760_027.N17DiCuiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N17DiCuiColumn), value, dt760_027.N17DiCuiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N17DiCui(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N17DiCuiColumn), dt760_027.N17DiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' N17Tass is the only Short column here. GetFieldShort takes no bolNegative argument, so
		''' this property has no flag overload.
		''' </summary>
		Public Property N17Tass() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_027.N17TassColumn), dt760_027.N17TassColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The check looks for the value's text inside "0|1" as a substring. Only the texts
				' "0" and "1" occur there as numbers, so exactly 0 and 1 pass. For example, 1
				' gives "1", which is found and stored, while 10 gives "10" and -1 gives "-1",
				' neither of which is found, so both are rejected.
				If Not ("0|1".Contains(value.ToString)) Then
					' A rejected value only raises a modal message box. No exception is thrown and
					' the column keeps bridator previous value. For example, setting 2 leaves N17Tass
					' unchanged, and the caller cannot detect the failure.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N17Tass della tabella 760_027", value.ToString))
				Else
					' Reached only for 0 or 1. The write then goes through SetField like every
					' other column.
					MyBase.SetField(Me(dt760_027.N17TassColumn), value, dt760_027.N17TassColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property N17() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N17Column), dt760_027.N17Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N17Column), value, dt760_027.N17Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N17(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N17Column), dt760_027.N17Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N18DiCui() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N18DiCuiColumn), dt760_027.N18DiCuiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N18DiCuiColumn), value, dt760_027.N18DiCuiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N18DiCui(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N18DiCuiColumn), dt760_027.N18DiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' N18Ali is the only Decimal column here. It is read with GetFieldDec, which takes the
		''' same bolNegative argument that GetFieldlong does for the Long columns.
		''' </summary>
		Public Property N18Ali() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N18AliColumn), dt760_027.N18AliColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(dt760_027.N18AliColumn), value, dt760_027.N18AliColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Flag-forwarding overload for the Decimal column. It mirrors the Long overloads but
		''' returns a Decimal.
		''' </summary>
		Public ReadOnly Property N18Ali(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N18AliColumn), dt760_027.N18AliColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N18() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N18Column), dt760_027.N18Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N18Column), value, dt760_027.N18Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N18(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N18Column), dt760_027.N18Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' N19_S174c2 and N19_S174c5 are separate columns from N19. Setting one does not change the
		''' others.
		''' </summary>
		Public Property N19_S174c2() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19_S174c2Column), dt760_027.N19_S174c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N19_S174c2Column), value, dt760_027.N19_S174c2Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N19_S174c2(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19_S174c2Column), dt760_027.N19_S174c2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N19_S174c5() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19_S174c5Column), dt760_027.N19_S174c5Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N19_S174c5Column), value, dt760_027.N19_S174c5Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N19_S174c5(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19_S174c5Column), dt760_027.N19_S174c5Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property N19() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19Column), dt760_027.N19Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N19Column), value, dt760_027.N19Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property N19(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N19Column), dt760_027.N19Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Unlike the other Long columns, N20_S184c5 has no bolNegative overload. Reading it always
		''' passes False to GetFieldlong.
		''' </summary>
		Public Property N20_S184c5() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N20_S184c5Column), dt760_027.N20_S184c5Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N20_S184c5Column), value, dt760_027.N20_S184c5Column.ColumnName)
			End Set
		End Property

	End Class

End Class
