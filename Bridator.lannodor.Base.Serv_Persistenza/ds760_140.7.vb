Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_140

    Inherits DataSetBase

	
	Partial Public Class _760_140Row

        Inherits DataRowBase

		
		''' <summary>
		''' Each amount has two read paths. This one always passes False as the negative flag to
		''' GetFieldlong. The read-only overload taking bolNegative passes the caller's flag
		''' instead. Both read the same column, so they can differ only in how GetFieldlong treats
		''' that flag.
		''' </summary>
		Public Property PN31c4() As Long
			Get
				' The getter passes GetFieldlong the raw cell object fetched through Item together
				' with the column name, so turning a stored object, including an empty cell, into
				' a Long happens entirely inside GetFieldlong.
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN31c4Column), Me.dt760_140.PN31c4Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' SetField receives three things in order: the current cell object, the new value
				' and the column name. No range or sign check runs here, so any Long, negative
				' ones included, reaches SetField unchanged.
				Me.SetField(Me.Item(Me.dt760_140.PN31c4Column), value, Me.dt760_140.PN31c4Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' This overload is read-only. Writes to PN31c4 go through the parameterless property.
		''' </summary>
		Public ReadOnly Property PN31c4(ByVal bolNegative As Boolean) As Long
			Get
				' PN31c4(False) reads exactly like the parameterless property, because both send
				' False for the same column; only PN31c4(True) can give a different result.
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN31c4Column), Me.dt760_140.PN31c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The NumMod_ counters are Short and are read through GetFieldShort, which takes no
		''' negative flag, so they have no bolNegative overload.
		''' </summary>
		Public Property NumMod_IV() As Short
			Get
				' With no flag to pass, the result of this getter depends only on the stored cell
				' object and on how GetFieldShort converts it.
				Return Me.GetFieldShort(Me.Item(Me.dt760_140.NumMod_IVColumn), Me.dt760_140.NumMod_IVColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' Like the Long setters, this one writes whatever Short it is given, so zero or a
				' negative count is stored as is.
				Me.SetField(Me.Item(Me.dt760_140.NumMod_IVColumn), value, Me.dt760_140.NumMod_IVColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Each NumMod_ property names its column twice per call, once for the cell through Item
		''' and once for ColumnName; both references must point at the same column, otherwise the
		''' name handed to the helper no longer matches the cell read.
		''' </summary>
		Public Property NumMod_V() As Short
			Get
				Return Me.GetFieldShort(Me.Item(Me.dt760_140.NumMod_VColumn), Me.dt760_140.NumMod_VColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The setter uses the same pair of column references as the getter above, so a
				' read after a write targets the same cell.
				Me.SetField(Me.Item(Me.dt760_140.NumMod_VColumn), value, Me.dt760_140.NumMod_VColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' NumMod_VI repeats the NumMod_V shape with its own column; no value from one counter
		''' feeds another in this row.
		''' </summary>
		Public Property NumMod_VI() As Short
			Get
				Return Me.GetFieldShort(Me.Item(Me.dt760_140.NumMod_VIColumn), Me.dt760_140.NumMod_VIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me.Item(Me.dt760_140.NumMod_VIColumn), value, Me.dt760_140.NumMod_VIColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property NumMod_VII() As Short
			Get
				' Reading an untouched counter returns whatever GetFieldShort produces for the
				' cell's initial content; this row adds no default of its own.
				Return Me.GetFieldShort(Me.Item(Me.dt760_140.NumMod_VIIColumn), Me.dt760_140.NumMod_VIIColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me.Item(Me.dt760_140.NumMod_VIIColumn), value, Me.dt760_140.NumMod_VIIColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' From PN1_S_daRF63 onward each Long amount repeats the PN31c4 pair: a read-write property
		''' reading with False and, except for PN5_S_daRS, a read-only overload taking bolNegative.
		''' </summary>
		Public Property PN1_S_daRF63() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRF63Column), Me.dt760_140.PN1_S_daRF63Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN1_S_daRF63Column), value, Me.dt760_140.PN1_S_daRF63Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same pairing as PN31c4: False by default, or the caller's flag through this read-only
		''' overload.
		''' </summary>
		Public ReadOnly Property PN1_S_daRF63(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRF63Column), Me.dt760_140.PN1_S_daRF63Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' PN1_S_daRF66 sits in its own column; writing it leaves PN1_S_daRF63 untouched, as no
		''' setter in this row writes more than one column.
		''' </summary>
		Public Property PN1_S_daRF66() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRF66Column), Me.dt760_140.PN1_S_daRF66Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN1_S_daRF66Column), value, Me.dt760_140.PN1_S_daRF66Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The overload must keep the same column reference as the read-write property above, or
		''' the two forms of PN1_S_daRF66 would read different cells.
		''' </summary>
		Public ReadOnly Property PN1_S_daRF66(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRF66Column), Me.dt760_140.PN1_S_daRF66Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN1_S_daRN1() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRN1Column), Me.dt760_140.PN1_S_daRN1Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN1_S_daRN1Column), value, Me.dt760_140.PN1_S_daRN1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN1_S_daRN1(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRN1Column), Me.dt760_140.PN1_S_daRN1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' PN1_S_daRN6 differs from PN1_S_daRN1 only in the column object used; copying the block
		''' to add an amount needs all six column references switched.
		''' </summary>
		Public Property PN1_S_daRN6() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRN6Column), Me.dt760_140.PN1_S_daRN6Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN1_S_daRN6Column), value, Me.dt760_140.PN1_S_daRN6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN1_S_daRN6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN1_S_daRN6Column), Me.dt760_140.PN1_S_daRN6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' PN2_S_daRF63 is a separate column from PN1_S_daRF63 despite the shared suffix; each has
		''' its own column object on dt760_140.
		''' </summary>
		Public Property PN2_S_daRF63() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_S_daRF63Column), Me.dt760_140.PN2_S_daRF63Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN2_S_daRF63Column), value, Me.dt760_140.PN2_S_daRF63Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN2_S_daRF63(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN2_S_daRF63Column), Me.dt760_140.PN2_S_daRF63Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN3daRF() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRFColumn), Me.dt760_140.PN3daRFColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN3daRFColumn), value, Me.dt760_140.PN3daRFColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' A caller that reads PN3daRF both ways fetches the cell twice; the property keeps no
		''' cached copy, so each read sees the cell's current content.
		''' </summary>
		Public ReadOnly Property PN3daRF(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRFColumn), Me.dt760_140.PN3daRFColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN3daRS() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRSColumn), Me.dt760_140.PN3daRSColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN3daRSColumn), value, Me.dt760_140.PN3daRSColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN3daRS(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3daRSColumn), Me.dt760_140.PN3daRSColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' This is the only setter in this row that filters bridator input. Every other property passes
		''' the value straight to SetField.
		''' </summary>
		Public Property PN3Flag() As Short
			Get
				' The getter does not recheck for 0 or 1, so a value put into the column without
				' going through this setter comes back as stored.
				Return Me.GetFieldShort(Me.Item(Me.dt760_140.PN3FlagColumn), Me.dt760_140.PN3FlagColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The value must appear inside "0|1" as text. Since a Short never prints as "|",
				' only 0 and 1 pass: -1, 10 and 2 all fail the check.
				If "0|1".Contains(value.ToString) = False Then
					' A rejected value only shows a modal message. Nothing is written and no
					' exception is raised, so the column keeps bridator previous value and the caller
					' is not told the assignment was dropped.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PN3Flag della tabella 760_140", value.ToString))
				Else
					' This write is reached only for 0 or 1, so code that reads PN3Flag after a
					' successful set sees one of those two values.
					Me.SetField(Me.Item(Me.dt760_140.PN3FlagColumn), value, Me.dt760_140.PN3FlagColumn.ColumnName)
				End If
			End Set
		End Property
		
		
		''' <summary>
		''' PN3PerdLim and PN3PerdPiena are stored separately, and nothing in this row checks one
		''' against the other.
		''' </summary>
		Public Property PN3PerdLim() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdLimColumn), Me.dt760_140.PN3PerdLimColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN3PerdLimColumn), value, Me.dt760_140.PN3PerdLimColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN3PerdLim(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdLimColumn), Me.dt760_140.PN3PerdLimColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN3PerdPiena() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdPienaColumn), Me.dt760_140.PN3PerdPienaColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN3PerdPienaColumn), value, Me.dt760_140.PN3PerdPienaColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN3PerdPiena(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN3PerdPienaColumn), Me.dt760_140.PN3PerdPienaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN4StartUp() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4StartUpColumn), Me.dt760_140.PN4StartUpColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' PN4StartUp stores through the same SetField call shape; a failure inside
				' SetField is not caught here and reaches the caller.
				Me.SetField(Me.Item(Me.dt760_140.PN4StartUpColumn), value, Me.dt760_140.PN4StartUpColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN4StartUp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4StartUpColumn), Me.dt760_140.PN4StartUpColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN4ACE() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4ACEColumn), Me.dt760_140.PN4ACEColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN4ACEColumn), value, Me.dt760_140.PN4ACEColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Reads through either form pass the same cell object; only the third argument to
		''' GetFieldlong varies between them.
		''' </summary>
		Public ReadOnly Property PN4ACE(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4ACEColumn), Me.dt760_140.PN4ACEColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN4TerzoSettore() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4TerzoSettoreColumn), Me.dt760_140.PN4TerzoSettoreColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN4TerzoSettoreColumn), value, Me.dt760_140.PN4TerzoSettoreColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN4TerzoSettore(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4TerzoSettoreColumn), Me.dt760_140.PN4TerzoSettoreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' No code here compares PN4DiCui with PN4StartUp, PN4ACE or PN4TerzoSettore; each PN4
		''' column is read and written on its own.
		''' </summary>
		Public Property PN4DiCui() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4DiCuiColumn), Me.dt760_140.PN4DiCuiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN4DiCuiColumn), value, Me.dt760_140.PN4DiCuiColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property PN4DiCui(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN4DiCuiColumn), Me.dt760_140.PN4DiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property PN5_S_daCE26() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN5_S_daCE26Column), Me.dt760_140.PN5_S_daCE26Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me.Item(Me.dt760_140.PN5_S_daCE26Column), value, Me.dt760_140.PN5_S_daCE26Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' As with every overload here, a True or False known only at run time is passed straight
		''' through, so the choice can be made per call.
		''' </summary>
		Public ReadOnly Property PN5_S_daCE26(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN5_S_daCE26Column), Me.dt760_140.PN5_S_daCE26Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Only the parameterless form exists for PN5_S_daRS. Callers that pass a bolNegative
		''' argument for it will not compile.
		''' </summary>
		Public Property PN5_S_daRS() As Long
			Get
				' The read always sends False, so this column is read the same way as the default
				' form of every other Long amount.
				Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN5_S_daRSColumn), Me.dt760_140.PN5_S_daRSColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The setter still accepts any Long; the missing overload affects reading only.
				Me.SetField(Me.Item(Me.dt760_140.PN5_S_daRSColumn), value, Me.dt760_140.PN5_S_daRSColumn.ColumnName)
			End Set
		End Property
		
		
	End Class

End Class
