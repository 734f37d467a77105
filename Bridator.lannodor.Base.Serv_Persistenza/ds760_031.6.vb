' Extends the typed data set ds760_031 with accessors on its row class _760_031Row that read and
' write cells of table dt760_031 as Long or Decimal values. Each column gets a read-write property
' whose getter calls GetFieldlong or GetFieldDec with the flag fixed at False, plus a read-only
' overload taking bolNegative that passes the caller's flag to the same helper. Reads and writes
' go through the row's own indexer with the column object, together with the column's name, so the
' helpers in DataRowBase receive both the cell and its name. No property computes anything: the
' TotSezIII__ totals are stored cells like the rest, and no accessor needs another to be called
' first.
Partial Public Class ds760_031
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_031Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Only the flagged, read-only form of EC16_ValFis is declared here; it passes bolNegative
		''' unchanged to GetFieldlong, so what that helper does with the flag decides the result.
		''' </summary>
		Public ReadOnly Property EC16_ValFis(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC16_ValFisColumn), dt760_031.EC16_ValFisColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The default read of EC16_EccResidua gives the same value as EC16_EccResidua(False),
		''' because both hand the same cell and column name to GetFieldlong with the flag False.
		''' </summary>
		Public Property EC16_EccResidua() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC16_EccResiduaColumn), dt760_031.EC16_EccResiduaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' The setter writes only this cell and leaves TotSezIII__EccResid and every other
				' column untouched, so a caller that keeps a total in step with this value has to
				' set that total too.
				Me.SetField(Me(dt760_031.EC16_EccResiduaColumn), Value, dt760_031.EC16_EccResiduaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This overload is chosen by passing an argument, as in row.EC16_EccResidua(True); it is
		''' ReadOnly and cannot be assigned, so writes must go through the parameterless property.
		''' </summary>
		Public ReadOnly Property EC16_EccResidua(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC16_EccResiduaColumn), dt760_031.EC16_EccResiduaColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The EC17 and EC18 groups each repeat the same five columns: EccPreg, Dec, ValCiv, ValFis
		''' and EccResidua. Each property reads and writes only the column of bridator own name.
		''' </summary>
		Public Property EC17_EccPreg() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_EccPregColumn), dt760_031.EC17_EccPregColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC17_EccPregColumn), Value, dt760_031.EC17_EccPregColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This reads the same cell as EC17_EccPreg(); the only difference from the default getter
		''' is that the flag comes from the caller instead of being fixed at False.
		''' </summary>
		Public ReadOnly Property EC17_EccPreg(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_EccPregColumn), dt760_031.EC17_EccPregColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Like every EC and TotSezIII column here, this one is Long-typed, so it goes through
		''' GetFieldlong rather than GetFieldDec.
		''' </summary>
		Public Property EC17_Dec() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_DecColumn), dt760_031.EC17_DecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC17_DecColumn), Value, dt760_031.EC17_DecColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC17_Dec(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_DecColumn), dt760_031.EC17_DecColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' ValCiv and ValFis are separate columns with separate accessors, so assigning EC17_ValCiv
		''' never changes EC17_ValFis, and the reverse is also true.
		''' </summary>
		Public Property EC17_ValCiv() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_ValCivColumn), dt760_031.EC17_ValCivColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC17_ValCivColumn), Value, dt760_031.EC17_ValCivColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC17_ValCiv(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_ValCivColumn), dt760_031.EC17_ValCivColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property EC17_ValFis() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_ValFisColumn), dt760_031.EC17_ValFisColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC17_ValFisColumn), Value, dt760_031.EC17_ValFisColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC17_ValFis(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_ValFisColumn), dt760_031.EC17_ValFisColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The column name passed as the second argument must match the column object in the
		''' indexer, or the helper would receive one cell labelled with another cell's name.
		''' </summary>
		Public Property EC17_EccResidua() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_EccResiduaColumn), dt760_031.EC17_EccResiduaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC17_EccResiduaColumn), Value, dt760_031.EC17_EccResiduaColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC17_EccResidua(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC17_EccResiduaColumn), dt760_031.EC17_EccResiduaColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The EC18 accessors mirror EC17 one for one and differ only in the dt760_031 column they
		''' index. Adding a group by copying a block means changing all three column references in
		''' every accessor.
		''' </summary>
		Public Property EC18_EccPreg() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_EccPregColumn), dt760_031.EC18_EccPregColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC18_EccPregColumn), Value, dt760_031.EC18_EccPregColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC18_EccPreg(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_EccPregColumn), dt760_031.EC18_EccPregColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property EC18_Dec() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_DecColumn), dt760_031.EC18_DecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC18_DecColumn), Value, dt760_031.EC18_DecColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC18_Dec(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_DecColumn), dt760_031.EC18_DecColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property EC18_ValCiv() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_ValCivColumn), dt760_031.EC18_ValCivColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC18_ValCivColumn), Value, dt760_031.EC18_ValCivColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC18_ValCiv(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_ValCivColumn), dt760_031.EC18_ValCivColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The getter and setter share the single column EC18_ValFisColumn, so a value assigned
		''' here is what both EC18_ValFis() and EC18_ValFis(flag) read back, subject to
		''' GetFieldlong's handling of the flag.
		''' </summary>
		Public Property EC18_ValFis() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_ValFisColumn), dt760_031.EC18_ValFisColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC18_ValFisColumn), Value, dt760_031.EC18_ValFisColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC18_ValFis(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_ValFisColumn), dt760_031.EC18_ValFisColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property EC18_EccResidua() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_EccResiduaColumn), dt760_031.EC18_EccResiduaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.EC18_EccResiduaColumn), Value, dt760_031.EC18_EccResiduaColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EC18_EccResidua(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.EC18_EccResiduaColumn), dt760_031.EC18_EccResiduaColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The section totals are plain stored cells. Nothing here sums EC17 and EC18 into them, so
		''' each holds whatever value was last stored in its column.
		''' </summary>
		Public Property TotSezIII__EccPreg() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__EccPregColumn), dt760_031.TotSezIII__EccPregColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.TotSezIII__EccPregColumn), Value, dt760_031.TotSezIII__EccPregColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TotSezIII__EccPreg(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__EccPregColumn), dt760_031.TotSezIII__EccPregColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TotSezIII__Dec() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__DecColumn), dt760_031.TotSezIII__DecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.TotSezIII__DecColumn), Value, dt760_031.TotSezIII__DecColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TotSezIII__Dec(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__DecColumn), dt760_031.TotSezIII__DecColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TotSezIII__ValCiv() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__ValCivColumn), dt760_031.TotSezIII__ValCivColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.TotSezIII__ValCivColumn), Value, dt760_031.TotSezIII__ValCivColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TotSezIII__ValCiv(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__ValCivColumn), dt760_031.TotSezIII__ValCivColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TotSezIII__ValFis() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__ValFisColumn), dt760_031.TotSezIII__ValFisColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.TotSezIII__ValFisColumn), Value, dt760_031.TotSezIII__ValFisColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TotSezIII__ValFis(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__ValFisColumn), dt760_031.TotSezIII__ValFisColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' This column is named EccResid, not EccResidua like the per-group columns. Callers must
		''' use this exact property name, because it maps to TotSezIII__EccResidColumn.
		''' </summary>
		Public Property TotSezIII__EccResid() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__EccResidColumn), dt760_031.TotSezIII__EccResidColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_031.TotSezIII__EccResidColumn), Value, dt760_031.TotSezIII__EccResidColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TotSezIII__EccResid(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_031.TotSezIII__EccResidColumn), dt760_031.TotSezIII__EccResidColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' This is a Decimal amount read through GetFieldDec, unlike the Long columns above. The
		''' setter takes a Decimal, so this accessor does no conversion to Long before calling
		''' SetField.
		''' </summary>
		Public Property ImpoBeniCedDiCui() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_031.ImpoBeniCedDiCuiColumn), dt760_031.ImpoBeniCedDiCuiColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_031.ImpoBeniCedDiCuiColumn), Value, dt760_031.ImpoBeniCedDiCuiColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This is the Decimal counterpart of the flagged Long overloads: the caller's bolNegative
		''' goes straight to GetFieldDec for the same cell the default getter reads with False.
		''' </summary>
		Public ReadOnly Property ImpoBeniCedDiCui(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_031.ImpoBeniCedDiCuiColumn), dt760_031.ImpoBeniCedDiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' ImpSostCorr follows the same Decimal pattern as ImpoBeniCedDiCui, with its own column
		''' object and name on both the read path and the write path.
		''' </summary>
		Public Property ImpSostCorr() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_031.ImpSostCorrColumn), dt760_031.ImpSostCorrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_031.ImpSostCorrColumn), Value, dt760_031.ImpSostCorrColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Being read-only, this overload cannot stand in for the setter above. Assignments to
		''' ImpSostCorr always go through SetField with ImpSostCorrColumn and its name.
		''' </summary>
		Public ReadOnly Property ImpSostCorr(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_031.ImpSostCorrColumn), dt760_031.ImpSostCorrColumn.ColumnName, bolNegative)
			End Get
		End Property

	End Class

End Class
