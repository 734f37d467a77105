' Exposes the columns of one row of the BIL_005 table as typed Long properties, as part of a
' partial dataset class built on DataSetBase and DataRowBase. Every column follows the same
' pattern: a read-write property plus a read-only overload that takes a Boolean. Reads hand the
' raw cell value and the column name to the inherited GetFieldlong. Writes hand the cell's current
' value, the new value and the column name to the inherited SetField. No property computes
' anything from another column, so each one maps exactly one stored field and the properties can
' be set in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
	Inherits DataSetBase
	
	
	Partial Public Class _BIL_005Row
		Inherits DataRowBase
	
			
		''' <summary>
		''' Read-only overload: the caller chooses the Boolean passed as GetFieldlong's third
		''' argument. Overloads marks it as sharing its name with another BIII1cDecre member of this
		''' partial row class.
		''' </summary>
		Public Overloads ReadOnly Property BIII1cDecre(ByVal bolNegative As Boolean) As Long 
			Get
				' Me(column) uses the DataRow indexer to fetch the cell as an Object. The column
				' name goes along separately so GetFieldlong can use it for the field it reports
				' on. Any conversion of a null or DBNull cell to a Long is left to GetFieldlong.
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cDecreColumn), dtBIL_005.BIII1cDecreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Parameterless form: the getter always passes False as the flag. It is the only form with
		''' a setter, so the Boolean overload below is for reading only.
		''' </summary>
		Public Property BIII1cSval() As Long 
			Get
				' Calling BIII1cSval() gives the same result as BIII1cSval(False), because both
				' pass False to the same call on the same column.
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cSvalColumn), dtBIL_005.BIII1cSvalColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' The first argument is the value stored before the write, read through the
				' indexer, not the column object. SetField therefore receives both the old and the
				' new value.
				Me.SetField(Me(Me.dtBIL_005.BIII1cSvalColumn), value, dtBIL_005.BIII1cSvalColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same column as the property above. The flag goes straight through to GetFieldlong
		''' unchanged.
		''' </summary>
		Public ReadOnly Property BIII1cSval(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cSvalColumn), dtBIL_005.BIII1cSvalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for the BIII1cRival column, following the same get/set pattern.
		''' </summary>
		Public Property BIII1cRival() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRivalColumn), dtBIL_005.BIII1cRivalColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cRivalColumn), value, dtBIL_005.BIII1cRivalColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Flag-taking read of BIII1cRival. It returns what the parameterless getter returns
		''' whenever False is passed.
		''' </summary>
		Public ReadOnly Property BIII1cRival(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRivalColumn), dtBIL_005.BIII1cRivalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1cRicla. It is stored independently of the other BIII1c
		''' columns.
		''' </summary>
		Public Property BIII1cRicla() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRiclaColumn), dtBIL_005.BIII1cRiclaColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cRiclaColumn), value, dtBIL_005.BIII1cRiclaColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1cRicla(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRiclaColumn), dtBIL_005.BIII1cRiclaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1cAltreVar, with the same False default on read.
		''' </summary>
		Public Property BIII1cAltreVar() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cAltreVarColumn), dtBIL_005.BIII1cAltreVarColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cAltreVarColumn), value, dtBIL_005.BIII1cAltreVarColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1cAltreVar(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cAltreVarColumn), dtBIL_005.BIII1cAltreVarColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' BIII1cTotVar is read and written like any other column. It is not summed here from the
		''' Incre, Decre, Sval, Rival, Ricla or AltreVar columns, so setting those leaves it as
		''' stored.
		''' </summary>
		Public Property BIII1cTotVar() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cTotVarColumn), dtBIL_005.BIII1cTotVarColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				' Writing TotVar stores exactly the value given. No consistency check against the
				' individual variation columns happens in this setter.
				Me.SetField(Me(Me.dtBIL_005.BIII1cTotVarColumn), value, dtBIL_005.BIII1cTotVarColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1cTotVar(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cTotVarColumn), dtBIL_005.BIII1cTotVarColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1cCosto, a plain stored Long.
		''' </summary>
		Public Property BIII1cCosto() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cCostoColumn), dtBIL_005.BIII1cCostoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cCostoColumn), value, dtBIL_005.BIII1cCostoColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Flag-taking read of BIII1cCosto, delegating to GetFieldlong on the same column.
		''' </summary>
		Public ReadOnly Property BIII1cCosto(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cCostoColumn), dtBIL_005.BIII1cCostoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' RivalTot is set on bridator own and is not derived from BIII1cRival here. For example,
		''' setting BIII1cRival to 500 leaves BIII1cRivalTot unchanged.
		''' </summary>
		Public Property BIII1cRivalTot() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRivalTotColumn), dtBIL_005.BIII1cRivalTotColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cRivalTotColumn), value, dtBIL_005.BIII1cRivalTotColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Read-only overload for the RivalTot column. It takes the caller's flag instead of the
		''' fixed False.
		''' </summary>
		Public ReadOnly Property BIII1cRivalTot(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cRivalTotColumn), dtBIL_005.BIII1cRivalTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' SvalTot is likewise set on bridator own and is independent of BIII1cSval.
		''' </summary>
		Public Property BIII1cSvalTot() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cSvalTotColumn), dtBIL_005.BIII1cSvalTotColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1cSvalTotColumn), value, dtBIL_005.BIII1cSvalTotColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Read-only overload for the SvalTot column. It takes the caller's flag instead of the
		''' fixed False.
		''' </summary>
		Public ReadOnly Property BIII1cSvalTot(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1cSvalTotColumn), dtBIL_005.BIII1cSvalTotColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Starts the BIII1d group, which repeats the BIII1c set of columns with the same accessor
		''' pattern.
		''' </summary>
		Public Property BIII1d() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dColumn), dtBIL_005.BIII1dColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dColumn), value, dtBIL_005.BIII1dColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1d(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dColumn), dtBIL_005.BIII1dColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Q_BIII1d is a separate column from BIII1d. Writing one leaves the other unchanged.
		''' </summary>
		Public Property Q_BIII1d() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1dColumn), dtBIL_005.Q_BIII1dColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.Q_BIII1dColumn), value, dtBIL_005.Q_BIII1dColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q_BIII1d(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.Q_BIII1dColumn), dtBIL_005.Q_BIII1dColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dIncre.
		''' </summary>
		Public Property BIII1dIncre() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dIncreColumn), dtBIL_005.BIII1dIncreColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dIncreColumn), value, dtBIL_005.BIII1dIncreColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1dIncre(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dIncreColumn), dtBIL_005.BIII1dIncreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dDecre. Unlike BIII1cDecre, the parameterless form of this
		''' property is declared here.
		''' </summary>
		Public Property BIII1dDecre() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dDecreColumn), dtBIL_005.BIII1dDecreColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dDecreColumn), value, dtBIL_005.BIII1dDecreColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1dDecre(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dDecreColumn), dtBIL_005.BIII1dDecreColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dSval.
		''' </summary>
		Public Property BIII1dSval() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dSvalColumn), dtBIL_005.BIII1dSvalColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dSvalColumn), value, dtBIL_005.BIII1dSvalColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1dSval(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dSvalColumn), dtBIL_005.BIII1dSvalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dRival.
		''' </summary>
		Public Property BIII1dRival() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dRivalColumn), dtBIL_005.BIII1dRivalColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dRivalColumn), value, dtBIL_005.BIII1dRivalColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1dRival(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dRivalColumn), dtBIL_005.BIII1dRivalColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dRicla.
		''' </summary>
		Public Property BIII1dRicla() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dRiclaColumn), dtBIL_005.BIII1dRiclaColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dRiclaColumn), value, dtBIL_005.BIII1dRiclaColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property BIII1dRicla(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dRiclaColumn), dtBIL_005.BIII1dRiclaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
			
		''' <summary>
		''' Read-write accessor for BIII1dAltreVar, the last column mapped in this part of the row
		''' class.
		''' </summary>
		Public Property BIII1dAltreVar() As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dAltreVarColumn), dtBIL_005.BIII1dAltreVarColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dtBIL_005.BIII1dAltreVarColumn), value, dtBIL_005.BIII1dAltreVarColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Flag-taking read of BIII1dAltreVar, delegating to GetFieldlong like every other overload
		''' here.
		''' </summary>
		Public ReadOnly Property BIII1dAltreVar(ByVal bolNegative As Boolean) As Long 
			Get
				Return GetFieldlong(Me(Me.dtBIL_005.BIII1dAltreVarColumn), dtBIL_005.BIII1dAltreVarColumn.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
