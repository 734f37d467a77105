Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
	Inherits DataSetBase
	
		
	Partial Public Class _760_023Row
		Inherits DataRowBase
		
		Public Property Q15c5() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c5Column), Me.dt760_023.Q15c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q15c5Column), value, Me.dt760_023.Q15c5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q15c5(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c5Column), Me.dt760_023.Q15c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q15c6() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c6Column), Me.dt760_023.Q15c6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q15c6Column), value, Me.dt760_023.Q15c6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q15c6(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c6Column), Me.dt760_023.Q15c6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q15c7() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c7Column), Me.dt760_023.Q15c7Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q15c7Column), value, Me.dt760_023.Q15c7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q15c7(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q15c7Column), Me.dt760_023.Q15c7Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q16c3() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c3Column), Me.dt760_023.Q16c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q16c3Column), value, Me.dt760_023.Q16c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q16c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c3Column), Me.dt760_023.Q16c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q16c4() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c4Column), Me.dt760_023.Q16c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q16c4Column), value, Me.dt760_023.Q16c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q16c4(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c4Column), Me.dt760_023.Q16c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q16c5() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c5Column), Me.dt760_023.Q16c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q16c5Column), value, Me.dt760_023.Q16c5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q16c5(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c5Column), Me.dt760_023.Q16c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q16c6() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c6Column), Me.dt760_023.Q16c6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q16c6Column), value, Me.dt760_023.Q16c6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q16c6(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c6Column), Me.dt760_023.Q16c6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q16c7() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c7Column), Me.dt760_023.Q16c7Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q16c7Column), value, Me.dt760_023.Q16c7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q16c7(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q16c7Column), Me.dt760_023.Q16c7Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c1() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c1Column), Me.dt760_023.Q17c1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c1Column), value, Me.dt760_023.Q17c1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c1(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c1Column), Me.dt760_023.Q17c1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c2() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c2Column), Me.dt760_023.Q17c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c2Column), value, Me.dt760_023.Q17c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c2(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c2Column), Me.dt760_023.Q17c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c3() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c3Column), Me.dt760_023.Q17c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c3Column), value, Me.dt760_023.Q17c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c3Column), Me.dt760_023.Q17c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c4() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c4Column), Me.dt760_023.Q17c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c4Column), value, Me.dt760_023.Q17c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c4(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c4Column), Me.dt760_023.Q17c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c5() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c5Column), Me.dt760_023.Q17c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c5Column), value, Me.dt760_023.Q17c5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c5(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c5Column), Me.dt760_023.Q17c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c6() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c6Column), Me.dt760_023.Q17c6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c6Column), value, Me.dt760_023.Q17c6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c6(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c6Column), Me.dt760_023.Q17c6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q17c7() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c7Column), Me.dt760_023.Q17c7Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q17c7Column), value, Me.dt760_023.Q17c7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q17c7(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q17c7Column), Me.dt760_023.Q17c7Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q18c1() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c1Column), Me.dt760_023.Q18c1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q18c1Column), value, Me.dt760_023.Q18c1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q18c1(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c1Column), Me.dt760_023.Q18c1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q18c2() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c2Column), Me.dt760_023.Q18c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q18c2Column), value, Me.dt760_023.Q18c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q18c2(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c2Column), Me.dt760_023.Q18c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q18c3() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c3Column), Me.dt760_023.Q18c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q18c3Column), value, Me.dt760_023.Q18c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q18c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c3Column), Me.dt760_023.Q18c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q18c4() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c4Column), Me.dt760_023.Q18c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q18c4Column), value, Me.dt760_023.Q18c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Q18c4(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c4Column), Me.dt760_023.Q18c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Q18c5() As Long
			Get
				Return GetFieldlong(Me(Me.dt760_023.Q18c5Column), Me.dt760_023.Q18c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_023.Q18c5Column), value, Me.dt760_023.Q18c5Column.ColumnName)
			End Set
		End Property
		
		
	End Class
	
End Class
