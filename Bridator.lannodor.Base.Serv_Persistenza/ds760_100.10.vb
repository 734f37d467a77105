' Exposes the numeric cells of a [760_100] row as typed Short properties on the row class nested
' in a partial dataset. Each property reaches its cell through a column object taken from the
' row's dt760_100 table reference. It reads through GetFieldShort and writes through SetField. So
' the table must define every column named here before any of these properties is touched. Each
' accessor pair works only on its own column, so the properties can be read or set in any order
' without affecting one another.
Partial Public Class ds760_100
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	''' <summary>
	''' Persistenza per [760_100]
	''' </summary>
	Partial Public Class _760_100Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Every property follows one pattern. The getter passes GetFieldShort the row's
		''' current cell value and that column's name. The setter passes SetField the current
		''' cell value, the new value and the name. A new count needs bridator own column in the
		''' table and a property naming that same column in both accessors. Otherwise the getter
		''' and setter would work on different cells.
		''' </summary>
		Public Property NumE_C() As Short
			Get
				' The cell is fetched with the DataColumn object rather than bridator name, so
				' DataRow skips a lookup by name in the Columns collection.
				Return GetFieldShort(Me(Me.dt760_100.NumE_CColumn), Me.dt760_100.NumE_CColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The value is already a Short when it arrives. A caller's Integer such as 40000
				' fails its conversion to Short before SetField is called: an OverflowException,
				' or a compile error under Option Strict On.
				SetField(Me(Me.dt760_100.NumE_CColumn), value, Me.dt760_100.NumE_CColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' From here on, each property repeats the NumE_C pattern with a different column. A change
		''' to that pattern has to be made in every getter and setter.
		''' </summary>
		Public Property NumE_D() As Short
			Get
				' The indexer reads the row's current version. On a row that has been deleted but
				' not yet accepted, it throws DeletedRowInaccessibleException before GetFieldShort
				' runs.
				Return GetFieldShort(Me(Me.dt760_100.NumE_DColumn), Me.dt760_100.NumE_DColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The current cell is read as the first argument, so a write to a deleted row
				' fails at the indexer and SetField is never reached.
				SetField(Me(Me.dt760_100.NumE_DColumn), value, Me.dt760_100.NumE_DColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_E() As Short
			Get
				' While the row is between BeginEdit and EndEdit, the indexer returns the proposed
				' value. So the getter shows a pending edit, not the value last accepted.
				Return GetFieldShort(Me(Me.dt760_100.NumE_EColumn), Me.dt760_100.NumE_EColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The name passed along is read from ColumnName at call time rather than written
				' as a literal. If the column is renamed in the table, the name stays in step with
				' the cell.
				SetField(Me(Me.dt760_100.NumE_EColumn), value, Me.dt760_100.NumE_EColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_F() As Short
			Get
				' If NumE_FColumn belongs to a different table than this row, the indexer throws
				' an ArgumentException instead of returning a value.
				Return GetFieldShort(Me(Me.dt760_100.NumE_FColumn), Me.dt760_100.NumE_FColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_FColumn), value, Me.dt760_100.NumE_FColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_G() As Short
			Get
				' Me(column) yields an Object, so turning the cell into a Short is left entirely
				' to GetFieldShort.
				Return GetFieldShort(Me(Me.dt760_100.NumE_GColumn), Me.dt760_100.NumE_GColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_GColumn), value, Me.dt760_100.NumE_GColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_H() As Short
			Get
				' NumE_H, NumE_HSezI and NumE_HSezII are three separate columns, and none is
				' computed from the others here.
				Return GetFieldShort(Me(Me.dt760_100.NumE_HColumn), Me.dt760_100.NumE_HColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_HColumn), value, Me.dt760_100.NumE_HColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_HSezI() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_HSezIColumn), Me.dt760_100.NumE_HSezIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_HSezIColumn), value, Me.dt760_100.NumE_HSezIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_HSezII() As Short
			Get
				' Reading NumE_HSezII does not combine it with NumE_H or NumE_HSezI; only this
				' column's cell is used.
				Return GetFieldShort(Me(Me.dt760_100.NumE_HSezIIColumn), Me.dt760_100.NumE_HSezIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_HSezIIColumn), value, Me.dt760_100.NumE_HSezIIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_I() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_IColumn), Me.dt760_100.NumE_IColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_IColumn), value, Me.dt760_100.NumE_IColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_L() As Short
			Get
				' NumE_L, NumE_L1, NumE_L2 and NumE_L4 each have their own column. NumE_L is
				' stored, not derived from the numbered ones.
				Return GetFieldShort(Me(Me.dt760_100.NumE_LColumn), Me.dt760_100.NumE_LColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_LColumn), value, Me.dt760_100.NumE_LColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_L1() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_L1Column), Me.dt760_100.NumE_L1Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_L1Column), value, Me.dt760_100.NumE_L1Column.ColumnName)
			End Set
		End Property

		Public Property NumE_L2() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_L2Column), Me.dt760_100.NumE_L2Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_L2Column), value, Me.dt760_100.NumE_L2Column.ColumnName)
			End Set
		End Property

		Public Property NumE_L4() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_L4Column), Me.dt760_100.NumE_L4Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_L4Column), value, Me.dt760_100.NumE_L4Column.ColumnName)
			End Set
		End Property

		Public Property NumE_M() As Short
			Get
				' NumE_M is independent of NumE_MSezII and NumE_MSezIII below. Setting one leaves
				' the other two cells as they were.
				Return GetFieldShort(Me(Me.dt760_100.NumE_MColumn), Me.dt760_100.NumE_MColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_MColumn), value, Me.dt760_100.NumE_MColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_MSezII() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_MSezIIColumn), Me.dt760_100.NumE_MSezIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_MSezIIColumn), value, Me.dt760_100.NumE_MSezIIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_MSezIII() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_MSezIIIColumn), Me.dt760_100.NumE_MSezIIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_MSezIIIColumn), value, Me.dt760_100.NumE_MSezIIIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_Q() As Short
			Get
				' NumE_Q stands apart from NumE_QSezIII and NumE_QSezXXV. Code that needs them to
				' agree must set each one itself.
				Return GetFieldShort(Me(Me.dt760_100.NumE_QColumn), Me.dt760_100.NumE_QColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_QColumn), value, Me.dt760_100.NumE_QColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_QSezIII() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_QSezIIIColumn), Me.dt760_100.NumE_QSezIIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_QSezIIIColumn), value, Me.dt760_100.NumE_QSezIIIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_QSezXXV() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_QSezXXVColumn), Me.dt760_100.NumE_QSezXXVColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_QSezXXVColumn), value, Me.dt760_100.NumE_QSezXXVColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_U() As Short
			Get
				' NumE_U and the NumE_USez properties that follow map to distinct columns, so each
				' is read and written on its own.
				Return GetFieldShort(Me(Me.dt760_100.NumE_UColumn), Me.dt760_100.NumE_UColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_UColumn), value, Me.dt760_100.NumE_UColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezI() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezIColumn), Me.dt760_100.NumE_USezIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezIColumn), value, Me.dt760_100.NumE_USezIColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezIV_TitEff() As Short
			Get
				' NumE_USezIV_TitEff and NumE_USezIV_Cumulo share a prefix but use two separate
				' columns.
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezIV_TitEffColumn), Me.dt760_100.NumE_USezIV_TitEffColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezIV_TitEffColumn), value, Me.dt760_100.NumE_USezIV_TitEffColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezIV_Cumulo() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezIV_CumuloColumn), Me.dt760_100.NumE_USezIV_CumuloColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezIV_CumuloColumn), value, Me.dt760_100.NumE_USezIV_CumuloColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezVIA() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezVIAColumn), Me.dt760_100.NumE_USezVIAColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezVIAColumn), value, Me.dt760_100.NumE_USezVIAColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezVIB() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezVIBColumn), Me.dt760_100.NumE_USezVIBColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezVIBColumn), value, Me.dt760_100.NumE_USezVIBColumn.ColumnName)
			End Set
		End Property

		Public Property NumE_USezVIC_3() As Short
			Get
				' NumE_USezVIC_3, _4 and _5 each use their own column. Another number in this
				' series would need its own column and its own property.
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_3Column), Me.dt760_100.NumE_USezVIC_3Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezVIC_3Column), value, Me.dt760_100.NumE_USezVIC_3Column.ColumnName)
			End Set
		End Property

		Public Property NumE_USezVIC_4() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_4Column), Me.dt760_100.NumE_USezVIC_4Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezVIC_4Column), value, Me.dt760_100.NumE_USezVIC_4Column.ColumnName)
			End Set
		End Property

		Public Property NumE_USezVIC_5() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_5Column), Me.dt760_100.NumE_USezVIC_5Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_USezVIC_5Column), value, Me.dt760_100.NumE_USezVIC_5Column.ColumnName)
			End Set
		End Property

		Public Property NumE_T() As Short
			Get
				' NumE_T is read from NumE_TColumn only; NumE_TSezIII below does not feed into it.
				Return GetFieldShort(Me(Me.dt760_100.NumE_TColumn), Me.dt760_100.NumE_TColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(Me.dt760_100.NumE_TColumn), value, Me.dt760_100.NumE_TColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' NumE_TSezIII is stored apart from NumE_T and is read and written on bridator own.
		''' </summary>
		Public Property NumE_TSezIII() As Short
			Get
				Return GetFieldShort(Me(Me.dt760_100.NumE_TSezIIIColumn), Me.dt760_100.NumE_TSezIIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' Short limits each count to -32768 through 32767. A caller holding a larger
				' Integer total must check it before assigning here.
				SetField(Me(Me.dt760_100.NumE_TSezIIIColumn), value, Me.dt760_100.NumE_TSezIIIColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
