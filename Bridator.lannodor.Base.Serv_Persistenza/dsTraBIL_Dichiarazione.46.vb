Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _BIL_005Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' Each amount comes as a pair: this read-write form and a read-only overload that takes
		''' bolNegative. Both use the same column, so the overload reads back what is set here.
		''' </summary>
		Public Overloads Property BIII1aSvalTot() As Long
			Get
				' False is passed as bolNegative, so this getter gives the same result as
				' BIII1aSvalTot(False).
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1aSvalTotColumn), Me.dtBIL_005.BIII1aSvalTotColumn.ColumnName, False)
			End Get
			Set
				' The row indexer is evaluated first and yields the column's current value, which
				' SetField receives along with the new value and the column name. On a deleted
				' row, ADO.NET throws when the current version is read, so the setter fails before
				' SetField runs.
				SetField(Me(Me.dtBIL_005.BIII1aSvalTotColumn), value, Me.dtBIL_005.BIII1aSvalTotColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The flag goes only to GetFieldlong. There is no setter with this flag, so writes never
		''' pass it, and any use of it affects reads alone.
		''' </summary>
		Public Overloads ReadOnly Property BIII1aSvalTot(ByVal bolNegative As Boolean) As Long
			Get
				' This reads the same column as the parameterless getter. Only the bolNegative
				' argument differs.
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1aSvalTotColumn), Me.dtBIL_005.BIII1aSvalTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Every column from here on repeats the same pair. A new column needs both forms, and each
		''' form names bridator column object twice: once for the value and once for ColumnName. Both
		''' references must be the same column.
		''' </summary>
		Public Overloads Property BIII1b() As Long
			Get
				' The getter hands GetFieldlong three things: the value the row indexer returns
				' for BIII1bColumn, that column's own ColumnName, and False. Whatever GetFieldlong
				' returns is passed straight back as the Long result.
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bColumn), Me.dtBIL_005.BIII1bColumn.ColumnName, False)
			End Get
			Set
				' Reading Me(column) here means every assignment to BIII1b also reads BIII1b
				' first. SetField always gets the current value, then the new value, then the
				' name, and every setter in this class keeps that order.
				SetField(Me(Me.dtBIL_005.BIII1bColumn), value, Me.dtBIL_005.BIII1bColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' A caller picks this overload by writing the Boolean, as in row.BIII1b(True). Writing
		''' row.BIII1b with no argument binds to the read-write form above. Because this form is
		''' ReadOnly, row.BIII1b(True) = x does not compile.
		''' </summary>
		Public Overloads ReadOnly Property BIII1b(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bColumn), Me.dtBIL_005.BIII1bColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Q_ column has its own column object, separate from BIII1bColumn. A write through
		''' Q_BIII1b touches only Q_BIII1bColumn and leaves BIII1b unchanged.
		''' </summary>
		Public Overloads Property Q_BIII1b() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1bColumn), Me.dtBIL_005.Q_BIII1bColumn.ColumnName, False)
			End Get
			Set
				' Like every setter here, this one takes the table through Me.dtBIL_005. The table
				' is reached afresh on each call, so nothing is cached in the row between reads
				' and writes.
				SetField(Me(Me.dtBIL_005.Q_BIII1bColumn), value, Me.dtBIL_005.Q_BIII1bColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property Q_BIII1b(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1bColumn), Me.dtBIL_005.Q_BIII1bColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' For example, after row.BIII1bIncre = 1200, row.BIII1bIncre and row.BIII1bIncre(False)
		''' make the identical GetFieldlong call, so they return the same value. Only
		''' row.BIII1bIncre(True) can differ, and only as GetFieldlong decides.
		''' </summary>
		Public Overloads Property BIII1bIncre() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bIncreColumn), Me.dtBIL_005.BIII1bIncreColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bIncreColumn), value, Me.dtBIL_005.BIII1bIncreColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Passing bolNegative through unchanged means this getter adds no sign handling of its
		''' own; any treatment of negative amounts lives entirely inside GetFieldlong.
		''' </summary>
		Public Overloads ReadOnly Property BIII1bIncre(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bIncreColumn), Me.dtBIL_005.BIII1bIncreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Decre column follows Incre in the BIII1b group. It is read and written the same way,
		''' and nothing here ties its value to Incre or to any total.
		''' </summary>
		Public Overloads Property BIII1bDecre() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bDecreColumn), Me.dtBIL_005.BIII1bDecreColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bDecreColumn), value, Me.dtBIL_005.BIII1bDecreColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bDecre(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bDecreColumn), Me.dtBIL_005.BIII1bDecreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Sval and SvalTot further down are distinct columns with distinct column objects. No
		''' property here computes one from the other.
		''' </summary>
		Public Overloads Property BIII1bSval() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bSvalColumn), Me.dtBIL_005.BIII1bSvalColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bSvalColumn), value, Me.dtBIL_005.BIII1bSvalColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bSval(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bSvalColumn), Me.dtBIL_005.BIII1bSvalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Rival, like every other amount here, is stored and returned as it was set. The same goes
		''' for RivalTot further down; no arithmetic happens between columns in this class.
		''' </summary>
		Public Overloads Property BIII1bRival() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRivalColumn), Me.dtBIL_005.BIII1bRivalColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bRivalColumn), value, Me.dtBIL_005.BIII1bRivalColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bRival(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRivalColumn), Me.dtBIL_005.BIII1bRivalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Because ColumnName is taken from the column object rather than written as text, renaming
		''' the column in the table definition changes the name passed to GetFieldlong and SetField
		''' with no edit here.
		''' </summary>
		Public Overloads Property BIII1bRicla() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRiclaColumn), Me.dtBIL_005.BIII1bRiclaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bRiclaColumn), value, Me.dtBIL_005.BIII1bRiclaColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bRicla(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRiclaColumn), Me.dtBIL_005.BIII1bRiclaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' AltreVar is one more independent column in the BIII1b group. Setting it does not update
		''' TotVar, which has its own setter below.
		''' </summary>
		Public Overloads Property BIII1bAltreVar() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bAltreVarColumn), Me.dtBIL_005.BIII1bAltreVarColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bAltreVarColumn), value, Me.dtBIL_005.BIII1bAltreVarColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bAltreVar(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bAltreVarColumn), Me.dtBIL_005.BIII1bAltreVarColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' TotVar is read from its own column and is never summed from Incre, Decre, Rival or
		''' AltreVar by this property. A caller that wants a consistent total must set it.
		''' </summary>
		Public Overloads Property BIII1bTotVar() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bTotVarColumn), Me.dtBIL_005.BIII1bTotVarColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bTotVarColumn), value, Me.dtBIL_005.BIII1bTotVarColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bTotVar(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bTotVarColumn), Me.dtBIL_005.BIII1bTotVarColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Costo pair follows the same two-call shape. The only thing that changes from one
		''' pair to the next is which column object of dtBIL_005 is named.
		''' </summary>
		Public Overloads Property BIII1bCosto() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bCostoColumn), Me.dtBIL_005.BIII1bCostoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bCostoColumn), value, Me.dtBIL_005.BIII1bCostoColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bCosto(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bCostoColumn), Me.dtBIL_005.BIII1bCostoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Each getter costs one indexer read plus one GetFieldlong call, so repeated reads of
		''' RivalTot in a loop repeat both.
		''' </summary>
		Public Overloads Property BIII1bRivalTot() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRivalTotColumn), Me.dtBIL_005.BIII1bRivalTotColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bRivalTotColumn), value, Me.dtBIL_005.BIII1bRivalTotColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bRivalTot(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bRivalTotColumn), Me.dtBIL_005.BIII1bRivalTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' SvalTot is the last column of the BIII1b group. The BIII1c group below repeats the same
		''' sequence of column names with c in place of b.
		''' </summary>
		Public Overloads Property BIII1bSvalTot() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bSvalTotColumn), Me.dtBIL_005.BIII1bSvalTotColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1bSvalTotColumn), value, Me.dtBIL_005.BIII1bSvalTotColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1bSvalTot(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1bSvalTotColumn), Me.dtBIL_005.BIII1bSvalTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' BIII1c reads BIII1cColumn. A copy-paste slip that leaves a BIII1b column object in
		''' either of the two references would silently read or write the wrong group.
		''' </summary>
		Public Overloads Property BIII1c() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cColumn), Me.dtBIL_005.BIII1cColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1cColumn), value, Me.dtBIL_005.BIII1cColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1c(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cColumn), Me.dtBIL_005.BIII1cColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Q_BIII1c stands to BIII1c as Q_BIII1b stands to BIII1b: a separate column with its own
		''' column object and its own pair of properties.
		''' </summary>
		Public Overloads Property Q_BIII1c() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1cColumn), Me.dtBIL_005.Q_BIII1cColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.Q_BIII1cColumn), value, Me.dtBIL_005.Q_BIII1cColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property Q_BIII1c(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1cColumn), Me.dtBIL_005.Q_BIII1cColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' As in the b group, the parameterless getter fixes the flag at False. Only
		''' BIII1cIncre(bolNegative) lets a caller choose it.
		''' </summary>
		Public Overloads Property BIII1cIncre() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cIncreColumn), Me.dtBIL_005.BIII1cIncreColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dtBIL_005.BIII1cIncreColumn), value, Me.dtBIL_005.BIII1cIncreColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property BIII1cIncre(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cIncreColumn), Me.dtBIL_005.BIII1cIncreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Decre in the c group reads BIII1cDecreColumn. It stays separate from BIII1cIncre, and
		''' neither changes when the other is set.
		''' </summary>
		Public Overloads Property BIII1cDecre() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cDecreColumn), Me.dtBIL_005.BIII1cDecreColumn.ColumnName, False)
			End Get
			Set
				' The current value read here lets SetField compare old and new if it needs to.
				' Either way, the write goes to the c group's Decre column only.
				SetField(Me(Me.dtBIL_005.BIII1cDecreColumn), value, Me.dtBIL_005.BIII1cDecreColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
