Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

#Region "Row class"
	Partial Public Class _760_199Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Public Property Filler24 As Long
			Get
				Filler24 = GetFieldlong(Me(dt760_199.Filler24Column), dt760_199.Filler24Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler24Column), value, dt760_199.Filler24Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler24(bolNegative As Boolean) As Long
			Get
				Filler24 = GetFieldlong(Me(dt760_199.Filler24Column), dt760_199.Filler24Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler01 As Long
			Get
				Filler01 = GetFieldlong(Me(dt760_199.Filler01Column), dt760_199.Filler01Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler01Column), value, dt760_199.Filler01Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler01(bolNegative As Boolean) As Long
			Get
				Filler01 = GetFieldlong(Me(dt760_199.Filler01Column), dt760_199.Filler01Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler02 As Long
			Get
				Filler02 = GetFieldlong(Me(dt760_199.Filler02Column), dt760_199.Filler02Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler02Column), value, dt760_199.Filler02Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler02(bolNegative As Boolean) As Long
			Get
				Filler02 = GetFieldlong(Me(dt760_199.Filler02Column), dt760_199.Filler02Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler03 As Long
			Get
				Filler03 = GetFieldlong(Me(dt760_199.Filler03Column), dt760_199.Filler03Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler03Column), value, dt760_199.Filler03Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler03(bolNegative As Boolean) As Long
			Get
				Filler03 = GetFieldlong(Me(dt760_199.Filler03Column), dt760_199.Filler03Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler04 As Long
			Get
				Filler04 = GetFieldlong(Me(dt760_199.Filler04Column), dt760_199.Filler04Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler04Column), value, dt760_199.Filler04Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler04(bolNegative As Boolean) As Long
			Get
				Filler04 = GetFieldlong(Me(dt760_199.Filler04Column), dt760_199.Filler04Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler05 As Long
			Get
				Filler05 = GetFieldlong(Me(dt760_199.Filler05Column), dt760_199.Filler05Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler05Column), value, dt760_199.Filler05Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler05(bolNegative As Boolean) As Long
			Get
				Filler05 = GetFieldlong(Me(dt760_199.Filler05Column), dt760_199.Filler05Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property Filler06 As Long
			Get
				Filler06 = GetFieldlong(Me(dt760_199.Filler06Column), dt760_199.Filler06Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.Filler06Column), value, dt760_199.Filler06Column.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property Filler06(bolNegative As Boolean) As Long
			Get
				Filler06 = GetFieldlong(Me(dt760_199.Filler06Column), dt760_199.Filler06Column.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAcePotenzial As Long
			Get
				S112ADedAcePotenzial = GetFieldlong(Me(dt760_199.S112ADedAcePotenzialColumn), dt760_199.S112ADedAcePotenzialColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAcePotenzialColumn), value, dt760_199.S112ADedAcePotenzialColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAcePotenzial(bolNegative As Boolean) As Long
			Get
				S112ADedAcePotenzial = GetFieldlong(Me(dt760_199.S112ADedAcePotenzialColumn), dt760_199.S112ADedAcePotenzialColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceSpettante As Long
			Get
				S112ADedAceSpettante = GetFieldlong(Me(dt760_199.S112ADedAceSpettanteColumn), dt760_199.S112ADedAceSpettanteColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceSpettanteColumn), value, dt760_199.S112ADedAceSpettanteColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceSpettante(bolNegative As Boolean) As Long
			Get
				S112ADedAceSpettante = GetFieldlong(Me(dt760_199.S112ADedAceSpettanteColumn), dt760_199.S112ADedAceSpettanteColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceResPrecDi As Long
			Get
				S112ADedAceResPrecDi = GetFieldlong(Me(dt760_199.S112ADedAceResPrecDiColumn), dt760_199.S112ADedAceResPrecDiColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceResPrecDiColumn), value, dt760_199.S112ADedAceResPrecDiColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceResPrecDi(bolNegative As Boolean) As Long
			Get
				S112ADedAceResPrecDi = GetFieldlong(Me(dt760_199.S112ADedAceResPrecDiColumn), dt760_199.S112ADedAceResPrecDiColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceRicevuto As Long
			Get
				S112ADedAceRicevuto = GetFieldlong(Me(dt760_199.S112ADedAceRicevutoColumn), dt760_199.S112ADedAceRicevutoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceRicevutoColumn), value, dt760_199.S112ADedAceRicevutoColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceRicevuto(bolNegative As Boolean) As Long
			Get
				S112ADedAceRicevuto = GetFieldlong(Me(dt760_199.S112ADedAceRicevutoColumn), dt760_199.S112ADedAceRicevutoColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceCompensat As Long
			Get
				S112ADedAceCompensat = GetFieldlong(Me(dt760_199.S112ADedAceCompensatColumn), dt760_199.S112ADedAceCompensatColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceCompensatColumn), value, dt760_199.S112ADedAceCompensatColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceCompensat(bolNegative As Boolean) As Long
			Get
				S112ADedAceCompensat = GetFieldlong(Me(dt760_199.S112ADedAceCompensatColumn), dt760_199.S112ADedAceCompensatColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceAttribuit As Long
			Get
				S112ADedAceAttribuit = GetFieldlong(Me(dt760_199.S112ADedAceAttribuitColumn), dt760_199.S112ADedAceAttribuitColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceAttribuitColumn), value, dt760_199.S112ADedAceAttribuitColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceAttribuit(bolNegative As Boolean) As Long
			Get
				S112ADedAceAttribuit = GetFieldlong(Me(dt760_199.S112ADedAceAttribuitColumn), dt760_199.S112ADedAceAttribuitColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceCeduto As Long
			Get
				S112ADedAceCeduto = GetFieldlong(Me(dt760_199.S112ADedAceCedutoColumn), dt760_199.S112ADedAceCedutoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceCedutoColumn), value, dt760_199.S112ADedAceCedutoColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceCeduto(bolNegative As Boolean) As Long
			Get
				S112ADedAceCeduto = GetFieldlong(Me(dt760_199.S112ADedAceCedutoColumn), dt760_199.S112ADedAceCedutoColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceRimborso As Long
			Get
				S112ADedAceRimborso = GetFieldlong(Me(dt760_199.S112ADedAceRimborsoColumn), dt760_199.S112ADedAceRimborsoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceRimborsoColumn), value, dt760_199.S112ADedAceRimborsoColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceRimborso(bolNegative As Boolean) As Long
			Get
				S112ADedAceRimborso = GetFieldlong(Me(dt760_199.S112ADedAceRimborsoColumn), dt760_199.S112ADedAceRimborsoColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceTraspCons As Long
			Get
				S112ADedAceTraspCons = GetFieldlong(Me(dt760_199.S112ADedAceTraspConsColumn), dt760_199.S112ADedAceTraspConsColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceTraspConsColumn), value, dt760_199.S112ADedAceTraspConsColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceTraspCons(bolNegative As Boolean) As Long
			Get
				S112ADedAceTraspCons = GetFieldlong(Me(dt760_199.S112ADedAceTraspConsColumn), dt760_199.S112ADedAceTraspConsColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceResiduo As Long
			Get
				S112ADedAceResiduo = GetFieldlong(Me(dt760_199.S112ADedAceResiduoColumn), dt760_199.S112ADedAceResiduoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceResiduoColumn), value, dt760_199.S112ADedAceResiduoColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceResiduo(bolNegative As Boolean) As Long
			Get
				S112ADedAceResiduo = GetFieldlong(Me(dt760_199.S112ADedAceResiduoColumn), dt760_199.S112ADedAceResiduoColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S112ADedAceRiversato As Long
			Get
				S112ADedAceRiversato = GetFieldlong(Me(dt760_199.S112ADedAceRiversatoColumn), dt760_199.S112ADedAceRiversatoColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_199.S112ADedAceRiversatoColumn), value, dt760_199.S112ADedAceRiversatoColumn.ColumnName)
			End Set
        End Property
		
		Public ReadOnly Property S112ADedAceRiversato(bolNegative As Boolean) As Long
			Get
				S112ADedAceRiversato = GetFieldlong(Me(dt760_199.S112ADedAceRiversatoColumn), dt760_199.S112ADedAceRiversatoColumn.ColumnName, bolNegative)
			End Get
        End Property
		
		Public Property S401Obbiettivo As Short
			Get
				S401Obbiettivo = GetFieldShort(Me(dt760_199.S401ObbiettivoColumn), dt760_199.S401ObbiettivoColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_199.S401ObbiettivoColumn), value, dt760_199.S401ObbiettivoColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
#End Region
	
End Class
