Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Serialization


Partial Public Class dsTraBIL_Dichiarazione
	Inherits DataSetBase
	
	Partial Public Class _BIL_006Row
           Inherits DataRowBase

		
		' EntroDAbb

		'''<summary>
		''' Entro DAbb
		''' </summary>
		Public Overloads ReadOnly Property [EntroDAbb]( _
				bolNegative As Boolean) As Long
			Get
				' The sign is chosen at read time, so the stored amount never has to be
				' rewritten to serve a caller that needs it inverted. The cell value and the
				' column name go together into the shared helper.
				Return Me.GetFieldLong(Me(Me.dtBIL_006.EntroDAbbColumn), Me.dtBIL_006.EntroDAbbColumn.ColumnName, bolNegative)
			End Get
		End Property


		' OltreDAbb
		
		''' <summary>
		''' Oltre D.Abb.
		''' </summary>
		Public Overloads Property [OltreDAbb]() As Long
			Get
				' The parameterless getter always passes False, so it returns the amount as
				' stored. It reads the same as OltreDAbb(False).
				Return Me.GetFieldLong(Me(Me.dtBIL_006.OltreDAbbColumn), Me.dtBIL_006.OltreDAbbColumn.ColumnName, False)
			End Get
			Set
				' Writes take no sign flag, so Value is stored exactly as given. A caller
				' holding an inverted amount must undo the inversion before assigning, or the
				' row keeps the wrong sign.
				Me.SetField(Me(Me.dtBIL_006.OltreDAbbColumn), Value, Me.dtBIL_006.OltreDAbbColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Oltre DAbb
		''' </summary>
		Public Overloads ReadOnly Property [OltreDAbb]( _
				bolNegative As Boolean) As Long
			Get
				' With 1500 stored, OltreDAbb(False) gives 1500 and OltreDAbb(True) gives
				' -1500. Reading either form leaves the stored value unchanged.
				Return Me.GetFieldLong(Me(Me.dtBIL_006.OltreDAbbColumn), Me.dtBIL_006.OltreDAbbColumn.ColumnName, bolNegative)
			End Get
		End Property


		' Oltre5DAbb
		
		''' <summary>
		''' Oltre 5 D.Abb.
		''' </summary>
		Public Overloads Property [Oltre5DAbb]() As Long
			Get
				' Each amount follows one pattern: a read/write property on the stored value
				' plus a read-only overload that takes the sign flag. Long holds whole numbers
				' only, so these properties cannot carry a fractional part of an amount.
				Return Me.GetFieldLong(Me(Me.dtBIL_006.Oltre5DAbbColumn), Me.dtBIL_006.Oltre5DAbbColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.Oltre5DAbbColumn), Value, Me.dtBIL_006.Oltre5DAbbColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Oltre5 DAbb
		''' </summary>
		Public Overloads ReadOnly Property [Oltre5DAbb]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.Oltre5DAbbColumn), Me.dtBIL_006.Oltre5DAbbColumn.ColumnName, bolNegative)
			End Get
		End Property


		' RisConso
		
		''' <summary>
		''' Ris.Conso.
		''' </summary>
		Public Overloads Property [RisConso]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.RisConsoColumn), Me.dtBIL_006.RisConsoColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.RisConsoColumn), Value, Me.dtBIL_006.RisConsoColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Ris.Conso
		''' </summary>
		Public Overloads ReadOnly Property [RisConso]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.RisConsoColumn), Me.dtBIL_006.RisConsoColumn.ColumnName, bolNegative)
			End Get
		End Property


		' CapTerzi
		
		''' <summary>
		''' Cap. Terzi
		''' </summary>
		Public Overloads Property [CapTerzi]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.CapTerziColumn), Me.dtBIL_006.CapTerziColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.CapTerziColumn), Value, Me.dtBIL_006.CapTerziColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Cap. Terzi
		''' </summary>
		Public Overloads ReadOnly Property [CapTerzi]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.CapTerziColumn), Me.dtBIL_006.CapTerziColumn.ColumnName, bolNegative)
			End Get
		End Property


		' UtileTerzi
		
		''' <summary>
		''' Utile Terzi
		''' </summary>
		Public Overloads Property [UtileTerzi]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.UtileTerziColumn), Me.dtBIL_006.UtileTerziColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.UtileTerziColumn), Value, Me.dtBIL_006.UtileTerziColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Utile Terzi
		''' </summary>
		Public Overloads ReadOnly Property [UtileTerzi]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.UtileTerziColumn), Me.dtBIL_006.UtileTerziColumn.ColumnName, bolNegative)
			End Get
		End Property


		' PatrTerzi
		
		''' <summary>
		''' Patr.Terzi
		''' </summary>
		Public Overloads Property [PatrTerzi]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.PatrTerziColumn), Me.dtBIL_006.PatrTerziColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.PatrTerziColumn), Value, Me.dtBIL_006.PatrTerziColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Patr.Terzi
		''' </summary>
		Public Overloads ReadOnly Property [PatrTerzi]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.PatrTerziColumn), Me.dtBIL_006.PatrTerziColumn.ColumnName, bolNegative)
			End Get
		End Property


		' TotPNCons
		
		''' <summary>
		''' Tot. P.N. Cons.
		''' </summary>
		Public Overloads Property [TotPNCons]() As Long
			Get
				' TotPNCons is a column of bridator own, not computed from CapTerzi, PatrTerzi or
				' the other amounts here. Setting those leaves it unchanged, so the caller
				' must keep the total in step.
				Return Me.GetFieldLong(Me(Me.dtBIL_006.TotPNConsColumn), Me.dtBIL_006.TotPNConsColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.TotPNConsColumn), Value, Me.dtBIL_006.TotPNConsColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Tot. P.N. Cons.
		''' </summary>
		Public Overloads ReadOnly Property [TotPNCons]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.TotPNConsColumn), Me.dtBIL_006.TotPNConsColumn.ColumnName, bolNegative)
			End Get
		End Property


		' RisConsEst
		
		''' <summary>
		''' Ris. Cons. Est.
		''' </summary>
		Public Overloads Property [RisConsEst]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.RisConsEstColumn), Me.dtBIL_006.RisConsEstColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.RisConsEstColumn), Value, Me.dtBIL_006.RisConsEstColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Ris. Cons. Est.
		''' </summary>
		Public Overloads ReadOnly Property [RisConsEst]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.RisConsEstColumn), Me.dtBIL_006.RisConsEstColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ConsRischiFut
		
		''' <summary>
		''' Cons. Rischi Fut.
		''' </summary>
		Public Overloads Property [ConsRischiFut]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.ConsRischiFutColumn), Me.dtBIL_006.ConsRischiFutColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.ConsRischiFutColumn), Value, Me.dtBIL_006.ConsRischiFutColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Cons. Rischi Fut.
		''' </summary>
		Public Overloads ReadOnly Property [ConsRischiFut]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.ConsRischiFutColumn), Me.dtBIL_006.ConsRischiFutColumn.ColumnName, bolNegative)
			End Get
		End Property


		' IntroPassivo
		
		''' <summary>
		''' Introdotti direttamente al passivo del capitale 
		''' </summary>
		Public Overloads Property [IntroPassivo]() As String
			Get
				' Text notes use GetFieldString with no sign flag and have no parameterised
				' overload, so there is only the stored form to read and write.
				Return Me.GetFieldString(Me(Me.dtBIL_006.IntroPassivoColumn), Me.dtBIL_006.IntroPassivoColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.IntroPassivoColumn), Value, Me.dtBIL_006.IntroPassivoColumn.ColumnName)
			End Set
		End Property


		' IntroPN
		
		''' <summary>
		''' Introdotti direttamente al passivo del P.N. 
		''' </summary>
		Public Overloads Property [IntroPN]() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_006.IntroPNColumn), Me.dtBIL_006.IntroPNColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.IntroPNColumn), Value, Me.dtBIL_006.IntroPNColumn.ColumnName)
			End Set
		End Property


		' IntroVarPN
		
		''' <summary>
		''' Variazioni prezzi introdotte direttamente al Passivo del P.N. 
		''' </summary>
		Public Overloads Property [IntroVarPN]() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_006.IntroVarPNColumn), Me.dtBIL_006.IntroVarPNColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.IntroVarPNColumn), Value, Me.dtBIL_006.IntroVarPNColumn.ColumnName)
			End Set
		End Property


		' AI
		
		''' <summary>
		''' In accordo con IAS 
		''' </summary>
		Public Overloads Property [AI]() As Long
			Get
				' AI, Q_AI, AIAttr, AIAltreDest, AIIncre and AIDecre are independent columns.
				' Nothing in these accessors checks that the parts add up to AI or that
				' AIIncre and AIDecre match any change in it, so those checks belong to the
				' caller.
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIColumn), Me.dtBIL_006.AIColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.AIColumn), Value, Me.dtBIL_006.AIColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' In accordo con IAS 
		''' </summary>
		Public Overloads ReadOnly Property [AI]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIColumn), Me.dtBIL_006.AIColumn.ColumnName, bolNegative)
			End Get
		End Property


		' Q_AI
		
		''' <summary>
		''' Quota di competenza 
		''' </summary>
		Public Overloads Property [Q_AI]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.Q_AIColumn), Me.dtBIL_006.Q_AIColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.Q_AIColumn), Value, Me.dtBIL_006.Q_AIColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Quota di competenza 
		''' </summary>
		Public Overloads ReadOnly Property [Q_AI]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.Q_AIColumn), Me.dtBIL_006.Q_AIColumn.ColumnName, bolNegative)
			End Get
		End Property


		' AIAttr
		
		''' <summary>
		''' Attribuita alla generalità del personale 
		''' </summary>
		Public Overloads Property [AIAttr]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIAttrColumn), Me.dtBIL_006.AIAttrColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.AIAttrColumn), Value, Me.dtBIL_006.AIAttrColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Attribuita alla generalità del personale 
		''' </summary>
		Public Overloads ReadOnly Property [AIAttr]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIAttrColumn), Me.dtBIL_006.AIAttrColumn.ColumnName, bolNegative)
			End Get
		End Property


		' AIAltreDest
		
		''' <summary>
		''' Attribuita ad altre destinazioni 
		''' </summary>
		Public Overloads Property [AIAltreDest]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIAltreDestColumn), Me.dtBIL_006.AIAltreDestColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.AIAltreDestColumn), Value, Me.dtBIL_006.AIAltreDestColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Attribuita ad altre destinazioni 
		''' </summary>
		Public Overloads ReadOnly Property [AIAltreDest]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIAltreDestColumn), Me.dtBIL_006.AIAltreDestColumn.ColumnName, bolNegative)
			End Get
		End Property


		' AIIncre
		
		''' <summary>
		''' Incremento fondo 
		''' </summary>
		Public Overloads Property [AIIncre]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIIncreColumn), Me.dtBIL_006.AIIncreColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.AIIncreColumn), Value, Me.dtBIL_006.AIIncreColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Incremento fondo 
		''' </summary>
		Public Overloads ReadOnly Property [AIIncre]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIIncreColumn), Me.dtBIL_006.AIIncreColumn.ColumnName, bolNegative)
			End Get
		End Property


		' AIDecre
		
		''' <summary>
		''' Decremento fondo 
		''' </summary>
		Public Overloads Property [AIDecre]() As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIDecreColumn), Me.dtBIL_006.AIDecreColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dtBIL_006.AIDecreColumn), Value, Me.dtBIL_006.AIDecreColumn.ColumnName)
			End Set
		End Property

		'''<summary>
		''' Decremento fondo 
		''' </summary>
		Public Overloads ReadOnly Property [AIDecre]( _
				bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldLong(Me(Me.dtBIL_006.AIDecreColumn), Me.dtBIL_006.AIDecreColumn.ColumnName, bolNegative)
			End Get
		End Property


	End Class

End Class
