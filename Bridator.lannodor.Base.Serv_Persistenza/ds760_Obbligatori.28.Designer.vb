Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public ReadOnly Property Q44c4(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q44c4Column), dt760_029.Q44c4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q44c5() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q44c5Column), dt760_029.Q44c5Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q44c5Column), value, dt760_029.Q44c5Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q44c5(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q44c5Column), dt760_029.Q44c5Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q44c6() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q44c6Column), dt760_029.Q44c6Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q44c6Column), value, dt760_029.Q44c6Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q44c6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q44c6Column), dt760_029.Q44c6Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c1() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c1Column), dt760_029.Q45c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c1Column), value, dt760_029.Q45c1Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c1(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c1Column), dt760_029.Q45c1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c2() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c2Column), dt760_029.Q45c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c2Column), value, dt760_029.Q45c2Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c2(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c2Column), dt760_029.Q45c2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c3() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c3Column), dt760_029.Q45c3Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c3Column), value, dt760_029.Q45c3Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c3(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c3Column), dt760_029.Q45c3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c4() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c4Column), dt760_029.Q45c4Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c4Column), value, dt760_029.Q45c4Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c4(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c4Column), dt760_029.Q45c4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c5() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c5Column), dt760_029.Q45c5Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c5Column), value, dt760_029.Q45c5Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c5(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c5Column), dt760_029.Q45c5Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c6() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c6Column), dt760_029.Q45c6Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c6Column), value, dt760_029.Q45c6Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c6Column), dt760_029.Q45c6Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q45c7() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c7Column), dt760_029.Q45c7Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q45c7Column), value, dt760_029.Q45c7Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q45c7(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q45c7Column), dt760_029.Q45c7Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q46Periodo() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PeriodoColumn), dt760_029.Q46PeriodoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q46PeriodoColumn), value, dt760_029.Q46PeriodoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q46Periodo(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PeriodoColumn), dt760_029.Q46PeriodoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q46PerPrec4() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec4Column), dt760_029.Q46PerPrec4Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q46PerPrec4Column), value, dt760_029.Q46PerPrec4Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q46PerPrec4(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec4Column), dt760_029.Q46PerPrec4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q46PerPrec3() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec3Column), dt760_029.Q46PerPrec3Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q46PerPrec3Column), value, dt760_029.Q46PerPrec3Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q46PerPrec3(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec3Column), dt760_029.Q46PerPrec3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q46PerPrec2() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec2Column), dt760_029.Q46PerPrec2Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q46PerPrec2Column), value, dt760_029.Q46PerPrec2Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q46PerPrec2(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrec2Column), dt760_029.Q46PerPrec2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q46PerPrec() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrecColumn), dt760_029.Q46PerPrecColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q46PerPrecColumn), value, dt760_029.Q46PerPrecColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q46PerPrec(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q46PerPrecColumn), dt760_029.Q46PerPrecColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q47IntPass() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47IntPassColumn), dt760_029.Q47IntPassColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q47IntPassColumn), value, dt760_029.Q47IntPassColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q47IntPass(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47IntPassColumn), dt760_029.Q47IntPassColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q47IntAtt() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47IntAttColumn), dt760_029.Q47IntAttColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q47IntAttColumn), value, dt760_029.Q47IntAttColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q47IntAtt(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47IntAttColumn), dt760_029.Q47IntAttColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q47AROLResiduo() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47AROLResiduoColumn), dt760_029.Q47AROLResiduoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q47AROLResiduoColumn), value, dt760_029.Q47AROLResiduoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q47AROLResiduo(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47AROLResiduoColumn), dt760_029.Q47AROLResiduoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Q47AIntPass() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47AIntPassColumn), dt760_029.Q47AIntPassColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(dt760_029.Q47AIntPassColumn), value, dt760_029.Q47AIntPassColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Q47AIntPass(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_029.Q47AIntPassColumn), dt760_029.Q47AIntPassColumn.ColumnName, bolNegative)
			End Get
		End Property

    End Class

End Class
