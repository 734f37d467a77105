' Exposes the columns of one row of a typed data set as typed properties, so callers read and
' write each figure by property name instead of looking up columns. Each figure has a read-write
' property and a read-only overload that takes a Boolean flag. Both reads fetch the raw cell
' through the row indexer, using the column object from dt760_029, and hand it with the column
' name to a base-class getter. Writes pass the same cell, the new value and the name to SetField.
' Every accessor dereferences dt760_029, so any access fails while that member is Nothing. With
' Option Strict Off, a narrowing conversion between a helper's result and a property's declared
' type is checked at run time rather than at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_029
	Inherits DataSetBase
	
	Partial Public Class _760_029Row
		Inherits DataRowBase
		
		''' <summary>
		''' In the read-write form the getter always passes False as the flag, so reading Q43c5
		''' gives exactly the same call as reading Q43c5(False).
		''' </summary>
		Public Property Q43c5() As Long
			Get
				' Me(column) is the DataRow indexer keyed by a DataColumn. It returns the current
				' value as Object, or DBNull.Value for an empty cell, and leaves converting that
				' Object, including any DBNull handling, to GetFieldlong.
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c5Column), Me.dt760_029.Q43c5Column.ColumnName, False)
			End Get
			Set
				' The column object and bridator name are taken from the same column entry. Copying
				' a block for a new figure must change both, or the value and the name passed
				' with it will refer to different columns.
				Me.SetField(Me(Me.dt760_029.Q43c5Column), value, Me.dt760_029.Q43c5Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Visual Basic lets a property be overloaded by its parameter list, so this read-only
		''' Q43c5(flag) sits beside the parameterless one. It has no setter, so assignments must
		''' always use the parameterless form.
		''' </summary>
		Public ReadOnly Property Q43c5(ByVal bolNegative As Boolean) As Long
			Get
				' Forwards the caller's flag unchanged. This is the only difference from the
				' parameterless getter, so whatever the flag changes happens inside GetFieldlong.
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c5Column), Me.dt760_029.Q43c5Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43c6 through Q43c12 repeat the Q43c5 pattern, each bound to its own column. Both
		''' getters name the column twice, like the setter does, so a pasted block that keeps an
		''' earlier column in one spot reads that other cell without any error.
		''' </summary>
		Public Property Q43c6() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c6Column), Me.dt760_029.Q43c6Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c6Column), value, Me.dt760_029.Q43c6Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The same flag forwarding as Q43c5(flag). Only this overload lets a caller pass True.
		''' </summary>
		Public ReadOnly Property Q43c6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c6Column), Me.dt760_029.Q43c6Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c7() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c7Column), Me.dt760_029.Q43c7Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c7Column), value, Me.dt760_029.Q43c7Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c7(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c7Column), Me.dt760_029.Q43c7Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c8() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c8Column), Me.dt760_029.Q43c8Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c8Column), value, Me.dt760_029.Q43c8Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c8(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c8Column), Me.dt760_029.Q43c8Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c9() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c9Column), Me.dt760_029.Q43c9Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c9Column), value, Me.dt760_029.Q43c9Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c9(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c9Column), Me.dt760_029.Q43c9Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43c10 follows Q43c9 only in declaration order. Each property addresses its cell by
		''' column object, not by position, so reordering these blocks does not change behaviour.
		''' </summary>
		Public Property Q43c10() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c10Column), Me.dt760_029.Q43c10Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c10Column), value, Me.dt760_029.Q43c10Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c10(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c10Column), Me.dt760_029.Q43c10Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c11() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c11Column), Me.dt760_029.Q43c11Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c11Column), value, Me.dt760_029.Q43c11Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c11(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c11Column), Me.dt760_029.Q43c11Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c12() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c12Column), Me.dt760_029.Q43c12Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c12Column), value, Me.dt760_029.Q43c12Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c12(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c12Column), Me.dt760_029.Q43c12Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43AltreDetr sits between Q43c12 and Q43c13 but is handled like the numbered figures: a
		''' Long read through GetFieldlong, with the same flag overload.
		''' </summary>
		Public Property Q43AltreDetr() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltreDetrColumn), Me.dt760_029.Q43AltreDetrColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43AltreDetrColumn), value, Me.dt760_029.Q43AltreDetrColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43AltreDetr(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltreDetrColumn), Me.dt760_029.Q43AltreDetrColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c13() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c13Column), Me.dt760_029.Q43c13Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c13Column), value, Me.dt760_029.Q43c13Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c13(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c13Column), Me.dt760_029.Q43c13Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c14() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c14Column), Me.dt760_029.Q43c14Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c14Column), value, Me.dt760_029.Q43c14Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c14(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c14Column), Me.dt760_029.Q43c14Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43AlloggiSoc and the Q43AltriCre block after it also fall between numbered figures and
		''' follow the identical Long pattern.
		''' </summary>
		Public Property Q43AlloggiSoc() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AlloggiSocColumn), Me.dt760_029.Q43AlloggiSocColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43AlloggiSocColumn), value, Me.dt760_029.Q43AlloggiSocColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43AlloggiSoc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AlloggiSocColumn), Me.dt760_029.Q43AlloggiSocColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43AltriCre() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltriCreColumn), Me.dt760_029.Q43AltriCreColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43AltriCreColumn), value, Me.dt760_029.Q43AltriCreColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43AltriCre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43AltriCreColumn), Me.dt760_029.Q43AltriCreColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The numbered sequence resumes here. Q43c15 to Q43c18 are again plain Long figures with
		''' paired overloads.
		''' </summary>
		Public Property Q43c15() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c15Column), Me.dt760_029.Q43c15Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c15Column), value, Me.dt760_029.Q43c15Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c15(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c15Column), Me.dt760_029.Q43c15Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c16() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c16Column), Me.dt760_029.Q43c16Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c16Column), value, Me.dt760_029.Q43c16Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c16(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c16Column), Me.dt760_029.Q43c16Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q43c17() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17Column), Me.dt760_029.Q43c17Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c17Column), value, Me.dt760_029.Q43c17Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c17(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c17Column), Me.dt760_029.Q43c17Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43c18 is the last Long figure. The two properties after it switch both the helper and
		''' the declared type.
		''' </summary>
		Public Property Q43c18() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c18Column), Me.dt760_029.Q43c18Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43c18Column), value, Me.dt760_029.Q43c18Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q43c18(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_029.Q43c18Column), Me.dt760_029.Q43c18Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' This figure and Q43IAccVer are Decimal and go through GetFieldDec, while every other
		''' figure is Long and goes through GetFieldlong. If a column's type changes, bridator
		''' getter, bridator flag overload and bridator property type must change together.
		''' </summary>
		Public Property Q43IAccDov() As Decimal
			Get
				' GetFieldDec gets the same three arguments as GetFieldlong: the cell, the column
				' name and a fixed False. Only the helper and the return type differ from the Long
				' figures.
				Return Me.GetFieldDec(Me(Me.dt760_029.Q43IAccDovColumn), Me.dt760_029.Q43IAccDovColumn.ColumnName, False)
			End Get
			Set
				' SetField is reached here with a Decimal, while every other setter passes a Long.
				' The setter pattern itself is unchanged.
				Me.SetField(Me(Me.dt760_029.Q43IAccDovColumn), value, Me.dt760_029.Q43IAccDovColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Decimal counterpart of the flag overload. It passes the caller's flag straight to
		''' GetFieldDec.
		''' </summary>
		Public ReadOnly Property Q43IAccDov(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_029.Q43IAccDovColumn), Me.dt760_029.Q43IAccDovColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Q43IAccVer mirrors Q43IAccDov exactly, apart from the column it is bound to.
		''' </summary>
		Public Property Q43IAccVer() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_029.Q43IAccVerColumn), Me.dt760_029.Q43IAccVerColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_029.Q43IAccVerColumn), value, Me.dt760_029.Q43IAccVerColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' As with the Long figures, reading this with False gives the same call as reading
		''' Q43IAccVer without arguments.
		''' </summary>
		Public ReadOnly Property Q43IAccVer(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_029.Q43IAccVerColumn), Me.dt760_029.Q43IAccVerColumn.ColumnName, bolNegative)
			End Get
		End Property

	End Class

End Class
