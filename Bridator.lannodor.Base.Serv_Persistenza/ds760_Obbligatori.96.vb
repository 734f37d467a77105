Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
	Inherits DataSetBase
	
	Partial Public Class _760_032Row
        Inherits DataRowBase
		
		''' <summary>
		''' Each amount column has this pair: a read/write property with the sign flag fixed to
		''' False, and a read-only overload that takes the flag. When a column is added or renamed,
		''' both members must change together.
		''' </summary>
		Public Property ImpSos23_Q60_2_2 As Decimal
			Get
				' The cell is looked up through the table's column object rather than by name, so
				' renaming the column property breaks the build here. The column name is passed
				' only as a separate argument.
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q60_2_2Column), Me.dt760_032.ImpSos23_Q60_2_2Column.ColumnName, False)
			End Get
			Set
				' SetField receives the current cell value, the new value and the column name in
				' that order. Every setter in this class uses the same argument order.
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q60_2_2Column), Value, Me.dt760_032.ImpSos23_Q60_2_2Column.ColumnName)
			End Set
		End Property
        
		''' <summary>
		''' This overloads the plain property by bridator Boolean argument. It is read-only, so writes to
		''' the same column still go through the plain property above.
		''' </summary>
		Public ReadOnly Property ImpSos23_Q60_2_2(ByVal bolNegative As Boolean) As Decimal
			Get
				' The flag goes straight to GetFieldDec as bridator sign argument. Passing False
				' returns the same value as the plain getter, which fixes the flag to False.
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q60_2_2Column), Me.dt760_032.ImpSos23_Q60_2_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q60_3 As Decimal
			Get
				' Me(column) is the DataRow indexer that takes a DataColumn, so GetFieldDec gets
				' the raw cell as Object. For a cell that was never set, and that has no default,
				' this Object is DBNull.Value, not a Decimal.
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q60_3Column), Me.dt760_032.ImpSos23_Q60_3Column.ColumnName, False)
			End Get
			Set
				' The setter reads the cell before it writes, because the current value is the
				' first argument to SetField. On a row in the Deleted state, DataRow refuses this
				' read and throws, so the write never reaches SetField.
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q60_3Column), Value, Me.dt760_032.ImpSos23_Q60_3Column.ColumnName)
			End Set
		End Property
        
		''' <summary>
		''' Callers choose the overload by syntax. ImpSos23_Q60_3 reads with False, and
		''' ImpSos23_Q60_3(True) reads the same cell with True. Only the first form can appear on
		''' the left of an assignment.
		''' </summary>
		Public ReadOnly Property ImpSos23_Q60_3(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q60_3Column), Me.dt760_032.ImpSos23_Q60_3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Q92Sup columns run from _2 to _6 with no gaps. That gives five pairs, each built
		''' like the Q60 pairs above.
		''' </summary>
		Public Property ImpSos23_Q92Sup_2 As Decimal
			Get
				' With Option Strict Off, implicit narrowing conversions compile anywhere in this
				' file. A type mismatch between these Decimal members and GetFieldDec or SetField
				' therefore shows up only at run time.
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_2Column), Me.dt760_032.ImpSos23_Q92Sup_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_2Column), Value, Me.dt760_032.ImpSos23_Q92Sup_2Column.ColumnName)
			End Set
		End Property
        
		''' <summary>
		''' The property keeps no copy of bolNegative. The flag lives only for this one call to
		''' GetFieldDec, so reads with True and with False can be mixed freely on the same row.
		''' </summary>
		Public ReadOnly Property ImpSos23_Q92Sup_2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_2Column), Me.dt760_032.ImpSos23_Q92Sup_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' There is no cached field behind any of these properties. Each get reads the row's cell
		''' again, so a value written through the row's indexer elsewhere is seen by the next get.
		''' </summary>
		Public Property ImpSos23_Q92Sup_3 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_3Column), Me.dt760_032.ImpSos23_Q92Sup_3Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_3Column), Value, Me.dt760_032.ImpSos23_Q92Sup_3Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q92Sup_3(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_3Column), Me.dt760_032.ImpSos23_Q92Sup_3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q92Sup_4 As Decimal
			Get
				' Each access fetches the column object twice: once for the cell and once for its
				' name. Both references must name the same column, or GetFieldDec receives a value
				' from one column together with the name of another.
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), Me.dt760_032.ImpSos23_Q92Sup_4Column.ColumnName, False)
			End Get
			Set
				' When a pair is copied for a new column, both column references in this setter
				' must be edited together. If one is left as _4, the wrong cell is read as the
				' current value, or the wrong name goes to SetField.
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), Value, Me.dt760_032.ImpSos23_Q92Sup_4Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), Me.dt760_032.ImpSos23_Q92Sup_4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q92Sup_5 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), Me.dt760_032.ImpSos23_Q92Sup_5Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), Value, Me.dt760_032.ImpSos23_Q92Sup_5Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), Me.dt760_032.ImpSos23_Q92Sup_5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q92Sup_6 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), Me.dt760_032.ImpSos23_Q92Sup_6Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), Value, Me.dt760_032.ImpSos23_Q92Sup_6Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), Me.dt760_032.ImpSos23_Q92Sup_6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Q93Sup group uses the same suffixes, _2 to _6, as Q92Sup, with five pairs each. The
		''' two groups differ only in which column objects on dt760_032 they name.
		''' </summary>
		Public Property ImpSos23_Q93Sup_2 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), Me.dt760_032.ImpSos23_Q93Sup_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), Value, Me.dt760_032.ImpSos23_Q93Sup_2Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q93Sup_2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), Me.dt760_032.ImpSos23_Q93Sup_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q93Sup_3 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), Me.dt760_032.ImpSos23_Q93Sup_3Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), Value, Me.dt760_032.ImpSos23_Q93Sup_3Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q93Sup_3(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), Me.dt760_032.ImpSos23_Q93Sup_3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q93Sup_4 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), Me.dt760_032.ImpSos23_Q93Sup_4Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), Value, Me.dt760_032.ImpSos23_Q93Sup_4Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), Me.dt760_032.ImpSos23_Q93Sup_4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' A cell holding zero and a cell holding DBNull both reach GetFieldDec unchanged. Whether
		''' the caller can tell them apart depends on GetFieldDec, not on this property.
		''' </summary>
		Public Property ImpSos23_Q93Sup_5 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), Me.dt760_032.ImpSos23_Q93Sup_5Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), Value, Me.dt760_032.ImpSos23_Q93Sup_5Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), Me.dt760_032.ImpSos23_Q93Sup_5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_Q93Sup_6 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), Me.dt760_032.ImpSos23_Q93Sup_6Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), Value, Me.dt760_032.ImpSos23_Q93Sup_6Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), Me.dt760_032.ImpSos23_Q93Sup_6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The MIII names nest their suffixes: _2_2, _2_2_2 and _3_2. Each one is a separate column
		''' with its own column object. None is computed from another, so each value must be set on
		''' its own.
		''' </summary>
		Public Property ImpSos23_MIII_2_2 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), Me.dt760_032.ImpSos23_MIII_2_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), Value, Me.dt760_032.ImpSos23_MIII_2_2Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_MIII_2_2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), Me.dt760_032.ImpSos23_MIII_2_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_MIII_2_2_2 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), Me.dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), Value, Me.dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_MIII_2_2_2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), Me.dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpSos23_MIII_3_2 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), Me.dt760_032.ImpSos23_MIII_3_2Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), Value, Me.dt760_032.ImpSos23_MIII_3_2Column.ColumnName)
			End Set
		End Property
        
		Public ReadOnly Property ImpSos23_MIII_3_2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), Me.dt760_032.ImpSos23_MIII_3_2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TR3IIRataTot_23 and TR3IIIRataTot_23 differ by a single letter I, and both column
		''' objects exist. A slip between them still compiles and silently reads or writes the other
		''' column.
		''' </summary>
		Public Property TR3IIRataTot_23 As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_23Column), Me.dt760_032.TR3IIRataTot_23Column.ColumnName, False)
			End Get
			Set
				' Writes go through SetField rather than assigning the row's indexer directly.
				' Assigning the indexer directly would skip whatever SetField does with the old
				' value and the column name.
				Me.SetField(Me(Me.dt760_032.TR3IIRataTot_23Column), Value, Me.dt760_032.TR3IIRataTot_23Column.ColumnName)
			End Set
		End Property
        
		''' <summary>
		''' This reads the same column as the plain TR3IIRataTot_23 property. Only the sign flag
		''' passed to GetFieldDec differs.
		''' </summary>
		Public ReadOnly Property TR3IIRataTot_23(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_23Column), Me.dt760_032.TR3IIRataTot_23Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Like the other amounts, the getter passes the column value, the column name and False to
		''' GetFieldDec. The setter passes the same column to SetField.
		''' </summary>
		Public Property TR3IIIRataTot_23 As Decimal
			Get
				' Unlike the pairs above, this column has only the read/write property. Every read
				' of it passes False to GetFieldDec.
				Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_23Column), Me.dt760_032.TR3IIIRataTot_23Column.ColumnName, False)
			End Get
			Set
				' No member in this class takes the flag on a write. The sign flag plays no part
				' in setting any column here; it only affects reads through GetFieldDec.
				Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_23Column), Value, Me.dt760_032.TR3IIIRataTot_23Column.ColumnName)
			End Set
		End Property
	End Class
	
End Class
