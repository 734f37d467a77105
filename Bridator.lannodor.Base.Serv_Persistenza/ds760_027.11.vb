Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

		''' <summary>
		''' The flag goes unchanged to the base reader, which decides how sign handling applies.
		''' This class never alters the value itself.
		''' </summary>
		Public ReadOnly Property N32(ByVal bolNegative As Boolean) As Long
			Get
				' N32 has only this read-only flagged form, with no parameterless getter and no
				' setter for it here. Callers therefore always pass the flag and cannot assign N32
				' through this row class.
				Return MyBase.GetFieldlong(Me(dt760_027.N32Column), dt760_027.N32Column.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' The parameterless getter is the same read as the flag overload called with False. Only
		''' reads take the flag, so writes never apply sign handling here.
		''' </summary>
		Public Property N33DaRS184() As Long
			Get
				' The cell taken from Me(column) and the column name passed next to it must refer
				' to the same column. When adding a field, take both from one Column member so
				' they cannot drift apart.
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS184Column), dt760_027.N33DaRS184Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Writes go through the base SetField rather than assigning the cell directly.
				' Whatever handling SetField applies therefore reaches every field the same way.
				MyBase.SetField(Me(dt760_027.N33DaRS184Column), value, dt760_027.N33DaRS184Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Visual Basic picks the overload by argument count. N33DaRS184 reads with sign handling
		''' off, while N33DaRS184(flag) lets the caller choose.
		''' </summary>
		Public ReadOnly Property N33DaRS184(ByVal bolNegative As Boolean) As Long
			Get
				' A call such as row.N33DaRS184(True) reaches this getter. row.N33DaRS184 with no
				' argument reaches the read-write property above, which is the only one of the
				' pair that accepts assignment.
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS184Column), dt760_027.N33DaRS184Column.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33DaRH follows the N33DaRS184 pattern: the getter fixes the flag at False, and the
		''' setter hands the Long to SetField together with the column's name.
		''' </summary>
		Public Property N33DaRH() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRHColumn), dt760_027.N33DaRHColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRHColumn), value, dt760_027.N33DaRHColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Because this overload is ReadOnly, an assignment such as row.N33DaRH(True) = 5 does not
		''' compile, so writes must use the parameterless form.
		''' </summary>
		Public ReadOnly Property N33DaRH(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRHColumn), dt760_027.N33DaRHColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' With Option Strict Off, a Decimal or Double assigned to this Long property is narrowed
		''' implicitly and rounded to even, so 2.5 stores 2 and 3.5 stores 4. A value outside the
		''' Long range raises OverflowException before SetField runs.
		''' </summary>
		Public Property N33ImpSosEC() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33ImpSosECColumn), dt760_027.N33ImpSosECColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33ImpSosECColumn), value, dt760_027.N33ImpSosECColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33ImpSosEC(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33ImpSosECColumn), dt760_027.N33ImpSosECColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33DaRS is its own column, distinct from N33DaRS_G, N33DaRS_H, N33DaRS184 and
		''' N33DaRS462. The names differ only by suffix, so copying a neighbouring block means
		''' renaming every Column reference in it, in the getter, the setter and the overload.
		''' </summary>
		Public Property N33DaRS() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRSColumn), dt760_027.N33DaRSColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRSColumn), value, dt760_027.N33DaRSColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRS(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRSColumn), dt760_027.N33DaRSColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' The shape matches the other Long fields: an unflagged getter, a setter through SetField,
		''' and a ReadOnly flag overload below.
		''' </summary>
		Public Property N33DaRS_G() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS_GColumn), dt760_027.N33DaRS_GColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRS_GColumn), value, dt760_027.N33DaRS_GColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRS_G(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS_GColumn), dt760_027.N33DaRS_GColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' These properties add no default, range check or sign change of their own. An empty cell
		''' or a stored negative comes back however GetFieldlong decides.
		''' </summary>
		Public Property N33DaRS_H() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS_HColumn), dt760_027.N33DaRS_HColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRS_HColumn), value, dt760_027.N33DaRS_HColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRS_H(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS_HColumn), dt760_027.N33DaRS_HColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' The column name is read from the Column object on each call rather than held as a
		''' literal. Renaming the column in the table definition therefore carries through here
		''' without edits.
		''' </summary>
		Public Property N33DaRS462() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS462Column), dt760_027.N33DaRS462Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRS462Column), value, dt760_027.N33DaRS462Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRS462(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRS462Column), dt760_027.N33DaRS462Column.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33DaRL4c10 and N33DaRL further down are separate columns, so setting one leaves the
		''' other unchanged.
		''' </summary>
		Public Property N33DaRL4c10() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRL4c10Column), dt760_027.N33DaRL4c10Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRL4c10Column), value, dt760_027.N33DaRL4c10Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRL4c10(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRL4c10Column), dt760_027.N33DaRL4c10Column.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33DaRF66c8 and N33DaRF below read and write separate columns, as do N33DaRG34c8 and
		''' N33DaRG.
		''' </summary>
		Public Property N33DaRF66c8() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRF66c8Column), dt760_027.N33DaRF66c8Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRF66c8Column), value, dt760_027.N33DaRF66c8Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRF66c8(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRF66c8Column), dt760_027.N33DaRF66c8Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property N33DaRG34c8() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRG34c8Column), dt760_027.N33DaRG34c8Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRG34c8Column), value, dt760_027.N33DaRG34c8Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Passing True here and reading through the parameterless getter both fetch the same
		''' stored cell. Only what GetFieldlong does with the flag can make the two results differ.
		''' </summary>
		Public ReadOnly Property N33DaRG34c8(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRG34c8Column), dt760_027.N33DaRG34c8Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property N33DaRF() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRFColumn), dt760_027.N33DaRFColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRFColumn), value, dt760_027.N33DaRFColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRF(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRFColumn), dt760_027.N33DaRFColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property N33DaRG() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRGColumn), dt760_027.N33DaRGColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRGColumn), value, dt760_027.N33DaRGColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRG(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRGColumn), dt760_027.N33DaRGColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33DaRL ends this run of Long fields, and the next four fields switch to Decimal.
		''' </summary>
		Public Property N33DaRL() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRLColumn), dt760_027.N33DaRLColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33DaRLColumn), value, dt760_027.N33DaRLColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33DaRL(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33DaRLColumn), dt760_027.N33DaRLColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' Amount fields use GetFieldDec and Decimal throughout, while whole-number fields use
		''' GetFieldlong and Long. Moving a field from one type to the other means changing the
		''' getter, the setter's value type and the flag overload together.
		''' </summary>
		Public Property N33IAccDov() As Decimal
			Get
				' A Long assigned here widens to Decimal exactly, so row.N33IAccDov = row.N33DaRH
				' loses nothing. The opposite direction rounds to even, as with the Long fields.
				Return MyBase.GetFieldDec(Me(dt760_027.N33IAccDovColumn), dt760_027.N33IAccDovColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				' A Decimal keeps its scale, so 10.50 assigned here reaches SetField as 10.50
				' rather than 10.5. What ends up stored depends on SetField and the column type.
				MyBase.SetField(Me(dt760_027.N33IAccDovColumn), value, dt760_027.N33IAccDovColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This is the same reader as the property above, with the caller's flag in place of False.
		''' </summary>
		Public ReadOnly Property N33IAccDov(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IAccDovColumn), dt760_027.N33IAccDovColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property N33IAccVer() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IAccVerColumn), dt760_027.N33IAccVerColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(dt760_027.N33IAccVerColumn), value, dt760_027.N33IAccVerColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33IAccVer(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IAccVerColumn), dt760_027.N33IAccVerColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33IIAccDov and N33IIAccVer differ from N33IAccDov and N33IAccVer by one letter, yet
		''' each maps to its own column. Check the Column member in all three places of a block when
		''' editing.
		''' </summary>
		Public Property N33IIAccDov() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IIAccDovColumn), dt760_027.N33IIAccDovColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(dt760_027.N33IIAccDovColumn), value, dt760_027.N33IIAccDovColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33IIAccDov(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IIAccDovColumn), dt760_027.N33IIAccDovColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property N33IIAccVer() As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IIAccVerColumn), dt760_027.N33IIAccVerColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				MyBase.SetField(Me(dt760_027.N33IIAccVerColumn), value, dt760_027.N33IIAccVerColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33IIAccVer(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_027.N33IIAccVerColumn), dt760_027.N33IIAccVerColumn.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33c1 returns to Long, with the same getter, setter and flag-overload shape as the
		''' earlier whole-number fields.
		''' </summary>
		Public Property N33c1() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33c1Column), dt760_027.N33c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				MyBase.SetField(Me(dt760_027.N33c1Column), value, dt760_027.N33c1Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property N33c1(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33c1Column), dt760_027.N33c1Column.ColumnName, bolNegative)
			End Get
		End Property


		''' <summary>
		''' N33c2 has no flag overload here, so its reads go through this getter with False. A call
		''' such as row.N33c2(True) does not compile because Long has no default property to index.
		''' </summary>
		Public Property N33c2() As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_027.N33c2Column), dt760_027.N33c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' SetField takes the value second, between the cell and the column name, while the
				' getters take the flag last. Keep that argument order when adding a field.
				MyBase.SetField(Me(dt760_027.N33c2Column), value, dt760_027.N33c2Column.ColumnName)
			End Set
		End Property

    End Class

End Class
