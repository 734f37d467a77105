' Adds typed Long accessors to the nested _760_040Row class of the partial data set ds760_040, one
' group per column object exposed through dt760_040. Each getter gives GetFieldlong three things
' taken from a single column object: the row's current cell (read through the default indexer),
' that column's ColumnName, and a Boolean flag. Each setter gives SetField the same cell, the new
' value and the same name. The parameterless getter always passes False, while the read-only
' overload passes the caller's bolNegative through unchanged. This part of the class holds no
' state of its own, so the accessors can be called in any order, and all conversion and storage
' behaviour comes from the base row helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
	Inherits DataSetBase
	Partial Public Class _760_040Row
		Inherits DataRowBase

#Region "TotValProdNetc_3_P: Private declarations"
#End Region

		''' <summary>
		''' Get/Set for TotValProdNetc_3_P column.
		''' </summary>
		Public Property TotValProdNetc_3_P() As Long
			Get
				' Passing the literal False means row.TotValProdNetc_3_P returns exactly what
				' row.TotValProdNetc_3_P(False) returns, because both calls give GetFieldlong the
				' same cell, name and flag.
				Return GetFieldlong(Me(dt760_040.TotValProdNetc_3_PColumn), dt760_040.TotValProdNetc_3_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The parameter is a Long, a 64-bit signed integer, so the conversion to it
				' happens at the call site before SetField runs. From here on, the base row class
				' decides what happens to the value.
				SetField(Me(dt760_040.TotValProdNetc_3_PColumn), value, dt760_040.TotValProdNetc_3_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Visual Basic tells the two TotValProdNetc_3_P properties apart by their argument lists.
		''' row.TotValProdNetc_3_P binds to the read-write property, and
		''' row.TotValProdNetc_3_P(True) binds to this one. This one has no setter, so assigning
		''' through the indexed form does not compile.
		''' </summary>
		Public ReadOnly Property TotValProdNetc_3_P(ByVal bolNegative As Boolean) As Long
			Get
				' The flag is forwarded untouched and this overload adds no logic of its own, so
				' any difference between True and False comes entirely from GetFieldlong.
				Return GetFieldlong(Me(dt760_040.TotValProdNetc_3_PColumn), dt760_040.TotValProdNetc_3_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DedArt11C1LettA_P column.
		''' </summary>
		Public Property DedArt11C1LettA_P() As Long
			Get
				' Every column below repeats the pattern of TotValProdNetc_3_P: a read-write
				' property that reads with the flag False, and a read-only overload that forwards
				' bolNegative. Each member names bridator own column object three times. If a block is
				' copied and one call still points at the old column, the getter and setter work
				' on different fields and nothing fails at compile time.
				Return GetFieldlong(Me(dt760_040.DedArt11C1LettA_PColumn), dt760_040.DedArt11C1LettA_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The cell and the name both come from DedArt11C1LettA_PColumn. Drawing them from
				' one column object is what makes SetField and the matching getter address the
				' same field.
				SetField(Me(dt760_040.DedArt11C1LettA_PColumn), value, dt760_040.DedArt11C1LettA_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Because this overload is ReadOnly, the flag is offered on reads only; every write goes
		''' through the parameterless DedArt11C1LettA_P.
		''' </summary>
		Public ReadOnly Property DedArt11C1LettA_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedArt11C1LettA_PColumn), dt760_040.DedArt11C1LettA_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DedArt11c_4Bis_P column.
		''' </summary>
		Public Property DedArt11c_4Bis_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedArt11c_4Bis_PColumn), dt760_040.DedArt11c_4Bis_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The setter has no flagged counterpart, so a value written here is stored without
				' reference to bolNegative.
				SetField(Me(dt760_040.DedArt11c_4Bis_PColumn), value, dt760_040.DedArt11c_4Bis_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DedArt11c_4Bis_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedArt11c_4Bis_PColumn), dt760_040.DedArt11c_4Bis_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DedIncOcc_P column.
		''' </summary>
		Public Property DedIncOcc_P() As Long
			Get
				' As with the other parameterless getters, a caller that needs the flag set to
				' True must use the indexed form DedIncOcc_P(True) instead.
				Return GetFieldlong(Me(dt760_040.DedIncOcc_PColumn), dt760_040.DedIncOcc_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.DedIncOcc_PColumn), value, dt760_040.DedIncOcc_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DedIncOcc_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedIncOcc_PColumn), dt760_040.DedIncOcc_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DedCosResPersDip_P column.
		''' </summary>
		Public Property DedCosResPersDip_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedCosResPersDip_PColumn), dt760_040.DedCosResPersDip_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.DedCosResPersDip_PColumn), value, dt760_040.DedCosResPersDip_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Both DedCosResPersDip_P properties read from the same column object, so they differ only
		''' in the flag they hand to GetFieldlong.
		''' </summary>
		Public ReadOnly Property DedCosResPersDip_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedCosResPersDip_PColumn), dt760_040.DedCosResPersDip_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DeduzRicercatori_P column.
		''' </summary>
		Public Property DeduzRicercatori_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.DeduzRicercatori_PColumn), dt760_040.DeduzRicercatori_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The name string is read from DeduzRicercatori_PColumn at each call rather than
				' being written as a literal, so it always matches the column actually being
				' indexed.
				SetField(Me(dt760_040.DeduzRicercatori_PColumn), value, dt760_040.DeduzRicercatori_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DeduzRicercatori_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DeduzRicercatori_PColumn), dt760_040.DeduzRicercatori_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for DedCoopSociali_P column.
		''' </summary>
		Public Property DedCoopSociali_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedCoopSociali_PColumn), dt760_040.DedCoopSociali_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Each assignment calls SetField directly; nothing here compares the new value
				' with the old one or guards against repeated writes.
				SetField(Me(dt760_040.DedCoopSociali_PColumn), value, dt760_040.DedCoopSociali_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DedCoopSociali_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.DedCoopSociali_PColumn), dt760_040.DedCoopSociali_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for UltDedEsclGEIE_P column.
		''' </summary>
		Public Property UltDedEsclGEIE_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.UltDedEsclGEIE_PColumn), dt760_040.UltDedEsclGEIE_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.UltDedEsclGEIE_PColumn), value, dt760_040.UltDedEsclGEIE_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The flagged getter reaches GetFieldlong through the same indexer call as the plain one,
		''' so the two read the same underlying cell state.
		''' </summary>
		Public ReadOnly Property UltDedEsclGEIE_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.UltDedEsclGEIE_PColumn), dt760_040.UltDedEsclGEIE_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for AltreDeduz_P column.
		''' </summary>
		Public Property AltreDeduz_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.AltreDeduz_PColumn), dt760_040.AltreDeduz_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.AltreDeduz_PColumn), value, dt760_040.AltreDeduz_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property AltreDeduz_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.AltreDeduz_PColumn), dt760_040.AltreDeduz_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for ValoreProdNetta_P column.
		''' </summary>
		Public Property ValoreProdNetta_P() As Long
			Get
				' ValoreProdNetta_P follows the same three-argument shape; its result type is
				' Long, so a caller assigning it to Integer needs a narrowing conversion.
				Return GetFieldlong(Me(dt760_040.ValoreProdNetta_PColumn), dt760_040.ValoreProdNetta_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.ValoreProdNetta_PColumn), value, dt760_040.ValoreProdNetta_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ValoreProdNetta_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.ValoreProdNetta_PColumn), dt760_040.ValoreProdNetta_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR21_P column.
		''' </summary>
		Public Property IR21_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR21_PColumn), dt760_040.IR21_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Like every setter here, this one returns nothing and checks nothing itself;
				' range or null handling lies with SetField.
				SetField(Me(dt760_040.IR21_PColumn), value, dt760_040.IR21_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property IR21_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR21_PColumn), dt760_040.IR21_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR22c3_P column.
		''' </summary>
		Public Property IR22c3_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR22c3_PColumn), dt760_040.IR22c3_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR22c3_PColumn), value, dt760_040.IR22c3_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Any row-level rules apply equally to both forms of IR22c3_P, since both are thin
		''' wrappers over the base helpers with no extra branches.
		''' </summary>
		Public ReadOnly Property IR22c3_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR22c3_PColumn), dt760_040.IR22c3_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR23Mod_P column.
		''' </summary>
		Public Property IR23Mod_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR23Mod_PColumn), dt760_040.IR23Mod_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR23Mod_PColumn), value, dt760_040.IR23Mod_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property IR23Mod_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR23Mod_PColumn), dt760_040.IR23Mod_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR24_P column.
		''' </summary>
		Public Property IR24_P() As Long
			Get
				' The pattern holds unchanged for IR24_P: the cell and the name come from
				' IR24_PColumn, and the flag is the literal False.
				Return GetFieldlong(Me(dt760_040.IR24_PColumn), dt760_040.IR24_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR24_PColumn), value, dt760_040.IR24_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property IR24_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR24_PColumn), dt760_040.IR24_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR25VersF24_P column.
		''' </summary>
		Public Property IR25VersF24_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR25VersF24_PColumn), dt760_040.IR25VersF24_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR25VersF24_PColumn), value, dt760_040.IR25VersF24_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' For example, IR25VersF24_P(False) and the parameterless IR25VersF24_P pass identical
		''' arguments, while IR25VersF24_P(True) differs only in its third argument.
		''' </summary>
		Public ReadOnly Property IR25VersF24_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR25VersF24_PColumn), dt760_040.IR25VersF24_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR26_P column.
		''' </summary>
		Public Property IR26_P() As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR26_PColumn), dt760_040.IR26_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR26_PColumn), value, dt760_040.IR26_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property IR26_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR26_PColumn), dt760_040.IR26_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for IR27_P column.
		''' </summary>
		Public Property IR27_P() As Long
			Get
				' IR27_P repeats the same getter shape as IR26_P above, pointed at its own column
				' object.
				Return GetFieldlong(Me(dt760_040.IR27_PColumn), dt760_040.IR27_PColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.IR27_PColumn), value, dt760_040.IR27_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property IR27_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.IR27_PColumn), dt760_040.IR27_PColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for NumRighiProg column.
		''' </summary>
		Public Property NumRighiProg() As Long
			Get
				' NumRighiProg carries no _P suffix, yet it is read through the same GetFieldlong
				' call with the same flag convention as the columns above.
				Return GetFieldlong(Me(dt760_040.NumRighiProgColumn), dt760_040.NumRighiProgColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_040.NumRighiProgColumn), value, dt760_040.NumRighiProgColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This is the last column in this part of the class with an indexed read-only overload.
		''' </summary>
		Public ReadOnly Property NumRighiProg(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_040.NumRighiProgColumn), dt760_040.NumRighiProgColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Get/Set for NumRighiUlt column.
		''' </summary>
		Public Property NumRighiUlt() As Long
			Get
				' NumRighiUlt is exposed only through this read-write property. Its reads
				' therefore always pass False, and callers cannot supply a flag for this column
				' here.
				Return GetFieldlong(Me(dt760_040.NumRighiUltColumn), dt760_040.NumRighiUltColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The write goes through SetField with the cell and the name from
				' NumRighiUltColumn, matching the getter just above.
				SetField(Me(dt760_040.NumRighiUltColumn), value, dt760_040.NumRighiUltColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
