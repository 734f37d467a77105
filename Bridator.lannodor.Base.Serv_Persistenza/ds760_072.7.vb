Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "    DataRow '760_072"
	Partial Public Class _760_072Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "       Proprietà SocAgr1094"


		''' <summary>
		''' SocAgr1094 has only this read-only form that takes an argument. Unlike the other
		''' amounts, this class has no parameterless getter and no setter for it, so the value
		''' cannot be assigned through this row type.
		''' </summary>
		Public ReadOnly Property SocAgr1094(ByVal bolNegative As Boolean) As Long
			Get
				' bolNegative goes to GetFieldlong unchanged. This is the only place that
				' decides how the stored SocAgr1094 value is returned.
				Return GetFieldlong(Me(dt760_072.SocAgr1094Column), dt760_072.SocAgr1094Column.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''SocAgr1094
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).SocAgr1094 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "SocAgr1094" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà CorrIVA"


		''' <summary>
		''' CorrIVA is overloaded on bridator parameter list. This parameterless form reads with
		''' bolNegative fixed to False, so CorrIVA and CorrIVA(False) return the same value.
		''' When either form is changed, keep both bound to CorrIVAColumn.
		''' </summary>
		Public Property CorrIVA() As Long
			Get
				' Me(column) reads the row's default version. On a row marked Deleted this
				' throws before GetFieldlong is reached, and the same holds for every getter
				' here.
				Return GetFieldlong(Me(dt760_072.CorrIVAColumn), dt760_072.CorrIVAColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' The value is passed to SetField as given. bolNegative exists only on the
				' read side, so no write form adjusts the value before it is stored.
				SetField(Me(dt760_072.CorrIVAColumn), Value, dt760_072.CorrIVAColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''CorrIVA
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).CorrIVA = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "CorrIVA" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà CorrIVA"


		''' <summary>
		''' Because this overload is ReadOnly, an assignment such as CorrIVA(True) = x does not
		''' compile. Writes to the column go only through the parameterless property.
		''' </summary>
		Public ReadOnly Property CorrIVA(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.CorrIVAColumn), dt760_072.CorrIVAColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''CorrIVA
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).CorrIVA = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "CorrIVA" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RedDetTOT"


		''' <summary>
		''' RedDetTOT is an ordinary stored column. Nothing in this class computes it from other
		''' fields, so it holds whatever was last set, even after related amounts change.
		''' </summary>
		Public Property RedDetTOT() As Long
			Get
				Return GetFieldlong(Me(dt760_072.RedDetTOTColumn), dt760_072.RedDetTOTColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.RedDetTOTColumn), Value, dt760_072.RedDetTOTColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RedDetTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RedDetTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RedDetTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RedDetTOT"


		''' <summary>
		''' Same column as the parameterless RedDetTOT. Only the bolNegative value handed to
		''' GetFieldlong differs.
		''' </summary>
		Public ReadOnly Property RedDetTOT(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.RedDetTOTColumn), dt760_072.RedDetTOTColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RedDetTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RedDetTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RedDetTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddTerreni"


		''' <summary>
		''' ReddTerreni follows the same pair pattern: a read/write property that reads with
		''' False, plus a read-only overload taking bolNegative, both on ReddTerreniColumn.
		''' </summary>
		Public Property ReddTerreni() As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddTerreniColumn), dt760_072.ReddTerreniColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.ReddTerreniColumn), Value, dt760_072.ReddTerreniColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddTerreni
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddTerreni = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddTerreni" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddTerreni"


		Public ReadOnly Property ReddTerreni(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddTerreniColumn), dt760_072.ReddTerreniColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddTerreni
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddTerreni = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddTerreni" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddFabb"


		''' <summary>
		''' ReddFabb uses the same pair pattern on ReddFabbColumn. Bridator setter stores the value
		''' unchanged.
		''' </summary>
		Public Property ReddFabb() As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddFabbColumn), dt760_072.ReddFabbColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.ReddFabbColumn), Value, dt760_072.ReddFabbColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddFabb
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddFabb = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddFabb" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddFabb"


		Public ReadOnly Property ReddFabb(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddFabbColumn), dt760_072.ReddFabbColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddFabb
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddFabb = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddFabb" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà TerrFabbr_Flag"


		''' <summary>
		''' TerrFabbr_Flag is a Short read through GetFieldShort, which takes no bolNegative
		''' argument. Unlike the Long amounts, it has no overload that selects the sign.
		''' </summary>
		Public Property TerrFabbr_Flag() As Short
			Get
				Return GetFieldShort(Me(dt760_072.TerrFabbr_FlagColumn), dt760_072.TerrFabbr_FlagColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' The Short value goes to SetField unchanged. No range is checked here, so any
				' Short value can be stored in the flag.
				SetField(Me(dt760_072.TerrFabbr_FlagColumn), Value, dt760_072.TerrFabbr_FlagColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''TerrFabbr_Flag
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).TerrFabbr_Flag = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "TerrFabbr_Flag" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddImmobiliTOT"


		''' <summary>
		''' ReddImmobiliTOT is stored, not derived. This class never adds ReddTerreni and
		''' ReddFabb into it, so the caller must keep the total consistent with those fields.
		''' </summary>
		Public Property ReddImmobiliTOT() As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddImmobiliTOTColumn), dt760_072.ReddImmobiliTOTColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.ReddImmobiliTOTColumn), Value, dt760_072.ReddImmobiliTOTColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddImmobiliTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddImmobiliTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddImmobiliTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ReddImmobiliTOT"


		''' <summary>
		''' Reads the same ReddImmobiliTOTColumn as the parameterless form, with the caller
		''' choosing bolNegative.
		''' </summary>
		Public ReadOnly Property ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.ReddImmobiliTOTColumn), dt760_072.ReddImmobiliTOTColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ReddImmobiliTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ReddImmobiliTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ReddImmobiliTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà SpeImmobili"


		''' <summary>
		''' SpeImmobili uses the read/write plus read-only overload pair on SpeImmobiliColumn.
		''' </summary>
		Public Property SpeImmobili() As Long
			Get
				Return GetFieldlong(Me(dt760_072.SpeImmobiliColumn), dt760_072.SpeImmobiliColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.SpeImmobiliColumn), Value, dt760_072.SpeImmobiliColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''SpeImmobili
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).SpeImmobili = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "SpeImmobili" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà SpeImmobili"


		Public ReadOnly Property SpeImmobili(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.SpeImmobiliColumn), dt760_072.SpeImmobiliColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''SpeImmobili
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).SpeImmobili = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "SpeImmobili" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RicAltro"


		''' <summary>
		''' RicAltro uses the same pair on RicAltroColumn. Only the parameterless form can write
		''' it.
		''' </summary>
		Public Property RicAltro() As Long
			Get
				Return GetFieldlong(Me(dt760_072.RicAltroColumn), dt760_072.RicAltroColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.RicAltroColumn), Value, dt760_072.RicAltroColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RicAltro
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RicAltro = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RicAltro" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RicAltro"


		Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.RicAltroColumn), dt760_072.RicAltroColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RicAltro
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RicAltro = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RicAltro" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà AdegParStudi"


		''' <summary>
		''' AdegParStudi uses the same pair on AdegParStudiColumn.
		''' </summary>
		Public Property AdegParStudi() As Long
			Get
				Return GetFieldlong(Me(dt760_072.AdegParStudiColumn), dt760_072.AdegParStudiColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.AdegParStudiColumn), Value, dt760_072.AdegParStudiColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''AdegParStudi
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).AdegParStudi = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "AdegParStudi" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà AdegParStudi"


		Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.AdegParStudiColumn), dt760_072.AdegParStudiColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''AdegParStudi
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).AdegParStudi = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "AdegParStudi" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RicNoAnnotati"


		''' <summary>
		''' RicNoAnnotati uses the same pair on RicNoAnnotatiColumn.
		''' </summary>
		Public Property RicNoAnnotati() As Long
			Get
				Return GetFieldlong(Me(dt760_072.RicNoAnnotatiColumn), dt760_072.RicNoAnnotatiColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.RicNoAnnotatiColumn), Value, dt760_072.RicNoAnnotatiColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RicNoAnnotati
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RicNoAnnotati = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RicNoAnnotati" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà RicNoAnnotati"


		Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.RicNoAnnotatiColumn), dt760_072.RicNoAnnotatiColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''RicNoAnnotati
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).RicNoAnnotati = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "RicNoAnnotati" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà Rim92_92b_93_94"


		''' <summary>
		''' Rim92_92b_93_94 uses the same pair on Rim92_92b_93_94Column. The property name and
		''' column name must stay identical for both overloads.
		''' </summary>
		Public Property Rim92_92b_93_94() As Long
			Get
				Return GetFieldlong(Me(dt760_072.Rim92_92b_93_94Column), dt760_072.Rim92_92b_93_94Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.Rim92_92b_93_94Column), Value, dt760_072.Rim92_92b_93_94Column.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''Rim92_92b_93_94
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).Rim92_92b_93_94 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "Rim92_92b_93_94" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà Rim92_92b_93_94"


		Public ReadOnly Property Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.Rim92_92b_93_94Column), dt760_072.Rim92_92b_93_94Column.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''Rim92_92b_93_94
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).Rim92_92b_93_94 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "Rim92_92b_93_94" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà CompAmmNoCorr"


		''' <summary>
		''' CompAmmNoCorr uses the same pair on CompAmmNoCorrColumn.
		''' </summary>
		Public Property CompAmmNoCorr() As Long
			Get
				Return GetFieldlong(Me(dt760_072.CompAmmNoCorrColumn), dt760_072.CompAmmNoCorrColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.CompAmmNoCorrColumn), Value, dt760_072.CompAmmNoCorrColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''CompAmmNoCorr
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).CompAmmNoCorr = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "CompAmmNoCorr" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà CompAmmNoCorr"


		Public ReadOnly Property CompAmmNoCorr(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.CompAmmNoCorrColumn), dt760_072.CompAmmNoCorrColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''CompAmmNoCorr
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).CompAmmNoCorr = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "CompAmmNoCorr" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà AltriInt"


		''' <summary>
		''' AltriInt uses the same pair on AltriIntColumn.
		''' </summary>
		Public Property AltriInt() As Long
			Get
				Return GetFieldlong(Me(dt760_072.AltriIntColumn), dt760_072.AltriIntColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.AltriIntColumn), Value, dt760_072.AltriIntColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''AltriInt
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).AltriInt = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "AltriInt" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà AltriInt"


		Public ReadOnly Property AltriInt(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.AltriIntColumn), dt760_072.AltriIntColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''AltriInt
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).AltriInt = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "AltriInt" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà FlagArt96"


		''' <summary>
		''' FlagArt96 is a Short read through GetFieldShort like TerrFabbr_Flag, so it has no
		''' bolNegative overload.
		''' </summary>
		Public Property FlagArt96() As Short
			Get
				Return GetFieldShort(Me(dt760_072.FlagArt96Column), dt760_072.FlagArt96Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' Setting FlagArt96 does not touch IntArt_96_61 or any other column. Each
				' setter in this class writes exactly one cell.
				SetField(Me(dt760_072.FlagArt96Column), Value, dt760_072.FlagArt96Column.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''FlagArt96
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).FlagArt96 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "FlagArt96" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà IntArt_96_61"


		''' <summary>
		''' IntArt_96_61 uses the same pair on IntArt_96_61Column. It is read and written
		''' independently of FlagArt96.
		''' </summary>
		Public Property IntArt_96_61() As Long
			Get
				Return GetFieldlong(Me(dt760_072.IntArt_96_61Column), dt760_072.IntArt_96_61Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.IntArt_96_61Column), Value, dt760_072.IntArt_96_61Column.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''IntArt_96_61
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).IntArt_96_61 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "IntArt_96_61" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà IntArt_96_61"


		Public ReadOnly Property IntArt_96_61(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.IntArt_96_61Column), dt760_072.IntArt_96_61Column.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''IntArt_96_61
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).IntArt_96_61 = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "IntArt_96_61" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà IntTOT"


		''' <summary>
		''' IntTOT is stored like any other amount. Nothing here sums AltriInt and IntArt_96_61
		''' into it, so changing either leaves IntTOT as it was.
		''' </summary>
		Public Property IntTOT() As Long
			Get
				Return GetFieldlong(Me(dt760_072.IntTOTColumn), dt760_072.IntTOTColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.IntTOTColumn), Value, dt760_072.IntTOTColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''IntTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).IntTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "IntTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà IntTOT"


		''' <summary>
		''' Reads IntTOTColumn with the caller's bolNegative. The parameterless IntTOT is the
		''' same read with False.
		''' </summary>
		Public ReadOnly Property IntTOT(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.IntTOTColumn), dt760_072.IntTOTColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''IntTOT
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).IntTOT = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "IntTOT" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ImpCorrDiffAntInd"


		''' <summary>
		''' ImpCorrDiffAntInd uses the read/write plus read-only overload pair on
		''' ImpCorrDiffAntIndColumn.
		''' </summary>
		Public Property ImpCorrDiffAntInd() As Long
			Get
				Return GetFieldlong(Me(dt760_072.ImpCorrDiffAntIndColumn), dt760_072.ImpCorrDiffAntIndColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.ImpCorrDiffAntIndColumn), Value, dt760_072.ImpCorrDiffAntIndColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ImpCorrDiffAntInd
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ImpCorrDiffAntInd = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ImpCorrDiffAntInd" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ImpCorrDiffAntInd"


		Public ReadOnly Property ImpCorrDiffAntInd(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.ImpCorrDiffAntIndColumn), dt760_072.ImpCorrDiffAntIndColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ImpCorrDiffAntInd
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ImpCorrDiffAntInd = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ImpCorrDiffAntInd" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà EccRivDiffAnt"


		''' <summary>
		''' EccRivDiffAnt uses the same pair on EccRivDiffAntColumn.
		''' </summary>
		Public Property EccRivDiffAnt() As Long
			Get
				Return GetFieldlong(Me(dt760_072.EccRivDiffAntColumn), dt760_072.EccRivDiffAntColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.EccRivDiffAntColumn), Value, dt760_072.EccRivDiffAntColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''EccRivDiffAnt
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).EccRivDiffAnt = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "EccRivDiffAnt" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà EccRivDiffAnt"


		Public ReadOnly Property EccRivDiffAnt(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.EccRivDiffAntColumn), dt760_072.EccRivDiffAntColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''EccRivDiffAnt
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).EccRivDiffAnt = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "EccRivDiffAnt" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ImpDiffEsPrec"


		''' <summary>
		''' ImpDiffEsPrec uses the same pair on ImpDiffEsPrecColumn. Bridator setter stores the value
		''' unchanged, and sign selection happens only when reading through the overload.
		''' </summary>
		Public Property ImpDiffEsPrec() As Long
			Get
				Return GetFieldlong(Me(dt760_072.ImpDiffEsPrecColumn), dt760_072.ImpDiffEsPrecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_072.ImpDiffEsPrecColumn), Value, dt760_072.ImpDiffEsPrecColumn.ColumnName)
			End Set
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ImpDiffEsPrec
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ImpDiffEsPrec = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ImpDiffEsPrec" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

#Region "       Proprietà ImpDiffEsPrec"


		Public ReadOnly Property ImpDiffEsPrec(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_072.ImpDiffEsPrecColumn), dt760_072.ImpDiffEsPrecColumn.ColumnName, bolNegative)
			End Get
		End Property


		' ''# Property
		' ''''
		' ''#summary
		' ''''ImpDiffEsPrec
		' ''''#example
		' ''' <example>
		' ''''        Dim ds As New ds760_072
		' ''''        ds._760_072.NewRow()
		' ''''        ds._760_072(0).ImpDiffEsPrec = value
		' ''''</example>
		' ''''#revisionHistory
		' ''''<revision date="jan 2007" version="1.2.0" >
		' ''''Creazione campo "ImpDiffEsPrec" automatica da generatore 
		' ''''</revision>
		' ''''#seeAlso 
		' ''# EndProperty

#End Region

	End Class

#End Region

End Class
