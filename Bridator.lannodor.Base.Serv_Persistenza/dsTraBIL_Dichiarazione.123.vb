' Gives typed Long access to the cells of a BIL_008 row. For the columns from C155 onward it pairs
' a settable parameterless property with a read-only overload that takes bolNegative, while C154
' is exposed here only through the overload. Every getter calls GetFieldlong with the cell value
' fetched by Item using a column object from dtBIL_008, that column's ColumnName, and a flag.
' Every setter passes the current cell value, the new value and the name to SetField. No property
' keeps state of its own; all values live in the row's cells.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _BIL_008Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' C154 has no parameterless form in this class body, so callers must always choose
		''' bolNegative. The flag reaches GetFieldlong unchanged, and how it affects the result is
		''' decided there.
		''' </summary>
		Public ReadOnly Property [C154](ByVal bolNegative As Boolean) As Long
			Get
				' Item and ColumnName both come from C154Column, so the value read and the name
				' reported always refer to the same column.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C154Column), Me.dtBIL_008.C154Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C155]() As Long
			Get
				' The column object and bridator ColumnName must name the same column. A copied block
				' that updates only one of the two would read one field while reporting another.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C155Column), Me.dtBIL_008.C155Column.ColumnName, False)
			End Get
			Set
				' The first argument is read through Item before the write, so SetField receives
				' the cell's old value, the new Long and the column name in one call.
				Me.SetField(Me.Item(Me.dtBIL_008.C155Column), Value, Me.dtBIL_008.C155Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' VB tells this overload apart from the settable property by bridator parameter. Dropping the
		''' parameter would give two properties with the same signature, which does not compile.
		''' </summary>
		Public ReadOnly Property [C155](ByVal bolNegative As Boolean) As Long
			Get
				' Worked case: C155 and C155(False) make the same GetFieldlong call on the same
				' cell, so they return the same Long. Only C155(True) can give a different result.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C155Column), Me.dtBIL_008.C155Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C15]() As Long
			Get
				' C15 is a separate column from C154 and C155. These accessors touch only
				' C15Column, whatever the shared prefix in the names.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C15Column), Me.dtBIL_008.C15Column.ColumnName, False)
			End Get
			Set
				' The write uses the same column object as the getter above, so a value set here
				' is read back by C15 and by C15(bolNegative).
				Me.SetField(Me.Item(Me.dtBIL_008.C15Column), Value, Me.dtBIL_008.C15Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C15](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C15Column), Me.dtBIL_008.C15Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16a1 to C16a5 each map to a column of their own. Writing one of them leaves the others
		''' and C16a unchanged.
		''' </summary>
		Public Property [C16a1]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a1Column), Me.dtBIL_008.C16a1Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16a1Column), Value, Me.dtBIL_008.C16a1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a1](ByVal bolNegative As Boolean) As Long
			Get
				' The flag overload reads the same cell as the parameterless C16a1. With False it
				' returns the same value.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a1Column), Me.dtBIL_008.C16a1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16a2]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a2Column), Me.dtBIL_008.C16a2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16a2Column), Value, Me.dtBIL_008.C16a2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a2](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a2Column), Me.dtBIL_008.C16a2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16a3]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a3Column), Me.dtBIL_008.C16a3Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16a3Column), Value, Me.dtBIL_008.C16a3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a3](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a3Column), Me.dtBIL_008.C16a3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16a4 keeps the same getter and setter shape as its siblings, differing only in
		''' C16a4Column.
		''' </summary>
		Public Property [C16a4]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a4Column), Me.dtBIL_008.C16a4Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16a4Column), Value, Me.dtBIL_008.C16a4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a4](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a4Column), Me.dtBIL_008.C16a4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16a5]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a5Column), Me.dtBIL_008.C16a5Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16a5Column), Value, Me.dtBIL_008.C16a5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a5](ByVal bolNegative As Boolean) As Long
			Get
				' A read-only overload has no setter, so C16a5(True) cannot be assigned. Writes go
				' through the parameterless C16a5.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16a5Column), Me.dtBIL_008.C16a5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16a is held in bridator own column. These properties do not derive it from C16a1 to C16a5,
		''' so it is read and written independently of them.
		''' </summary>
		Public Property [C16a]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16aColumn), Me.dtBIL_008.C16aColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16aColumn), Value, Me.dtBIL_008.C16aColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16a](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16aColumn), Me.dtBIL_008.C16aColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16b has no numbered parts in this class, unlike C16a and C16d. It is a single column
		''' read and written directly.
		''' </summary>
		Public Property [C16b]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16bColumn), Me.dtBIL_008.C16bColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16bColumn), Value, Me.dtBIL_008.C16bColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16b](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16bColumn), Me.dtBIL_008.C16bColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16c likewise stands alone, bound only to C16cColumn.
		''' </summary>
		Public Property [C16c]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16cColumn), Me.dtBIL_008.C16cColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16cColumn), Value, Me.dtBIL_008.C16cColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16c](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16cColumn), Me.dtBIL_008.C16cColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16d1 to C16d5 mirror the C16a1 to C16a5 group, each with its own column and no link
		''' between them here.
		''' </summary>
		Public Property [C16d1]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d1Column), Me.dtBIL_008.C16d1Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16d1Column), Value, Me.dtBIL_008.C16d1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d1](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d1Column), Me.dtBIL_008.C16d1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16d2]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d2Column), Me.dtBIL_008.C16d2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16d2Column), Value, Me.dtBIL_008.C16d2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d2](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d2Column), Me.dtBIL_008.C16d2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16d3]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d3Column), Me.dtBIL_008.C16d3Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16d3Column), Value, Me.dtBIL_008.C16d3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d3](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d3Column), Me.dtBIL_008.C16d3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16d4]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d4Column), Me.dtBIL_008.C16d4Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16d4Column), Value, Me.dtBIL_008.C16d4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d4](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d4Column), Me.dtBIL_008.C16d4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property [C16d5]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d5Column), Me.dtBIL_008.C16d5Column.ColumnName, False)
			End Get
			Set
				' Setting C16d5 changes only the C16d5Column cell. C16d is not recomputed.
				Me.SetField(Me.Item(Me.dtBIL_008.C16d5Column), Value, Me.dtBIL_008.C16d5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d5](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16d5Column), Me.dtBIL_008.C16d5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' As with C16a, C16d has bridator own column and these properties do not compute it from C16d1
		''' to C16d5.
		''' </summary>
		Public Property [C16d]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16dColumn), Me.dtBIL_008.C16dColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16dColumn), Value, Me.dtBIL_008.C16dColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16d](ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16dColumn), Me.dtBIL_008.C16dColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C16 has its own column as well. Nothing here combines C16a, C16b, C16c or C16d into it,
		''' so changing any of those leaves the stored C16 as it was.
		''' </summary>
		Public Property [C16]() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16Column), Me.dtBIL_008.C16Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me.Item(Me.dtBIL_008.C16Column), Value, Me.dtBIL_008.C16Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property [C16](ByVal bolNegative As Boolean) As Long
			Get
				' As with every pair in this class, this overload and the parameterless C16 differ
				' only in the flag passed to GetFieldlong.
				Return Me.GetFieldlong(Me.Item(Me.dtBIL_008.C16Column), Me.dtBIL_008.C16Column.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
