Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_172
    Inherits DataSetBase
	
	Partial Public Class _760_172Row
		Inherits DataRowBase 
		
		Public Property Tot_S1_CodL5() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL5Column), dt760_172.Tot_S1_CodL5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodL5Column), value, dt760_172.Tot_S1_CodL5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodL5(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL5Column), dt760_172.Tot_S1_CodL5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodL6() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL6Column), dt760_172.Tot_S1_CodL6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodL6Column), value, dt760_172.Tot_S1_CodL6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodL6(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL6Column), dt760_172.Tot_S1_CodL6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodL7() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL7Column), dt760_172.Tot_S1_CodL7Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodL7Column), value, dt760_172.Tot_S1_CodL7Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodL7(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL7Column), dt760_172.Tot_S1_CodL7Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodL8() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL8Column), dt760_172.Tot_S1_CodL8Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodL8Column), value, dt760_172.Tot_S1_CodL8Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodL8(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL8Column), dt760_172.Tot_S1_CodL8Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodL9() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL9Column), dt760_172.Tot_S1_CodL9Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodL9Column), value, dt760_172.Tot_S1_CodL9Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodL9(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodL9Column), dt760_172.Tot_S1_CodL9Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM1() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM1Column), dt760_172.Tot_S1_CodM1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM1Column), value, dt760_172.Tot_S1_CodM1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM1(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM1Column), dt760_172.Tot_S1_CodM1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM2() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM2Column), dt760_172.Tot_S1_CodM2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM2Column), value, dt760_172.Tot_S1_CodM2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM2(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM2Column), dt760_172.Tot_S1_CodM2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM3() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM3Column), dt760_172.Tot_S1_CodM3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM3Column), value, dt760_172.Tot_S1_CodM3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM3(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM3Column), dt760_172.Tot_S1_CodM3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM4() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM4Column), dt760_172.Tot_S1_CodM4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM4Column), value, dt760_172.Tot_S1_CodM4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM4(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM4Column), dt760_172.Tot_S1_CodM4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM5() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM5Column), dt760_172.Tot_S1_CodM5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM5Column), value, dt760_172.Tot_S1_CodM5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM5(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM5Column), dt760_172.Tot_S1_CodM5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM8() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM8Column), dt760_172.Tot_S1_CodM8Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM8Column), value, dt760_172.Tot_S1_CodM8Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM8(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM8Column), dt760_172.Tot_S1_CodM8Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodM9() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM9Column), dt760_172.Tot_S1_CodM9Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodM9Column), value, dt760_172.Tot_S1_CodM9Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodM9(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodM9Column), dt760_172.Tot_S1_CodM9Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN1() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN1Column), dt760_172.Tot_S1_CodN1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN1Column), value, dt760_172.Tot_S1_CodN1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN1(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN1Column), dt760_172.Tot_S1_CodN1Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN2() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN2Column), dt760_172.Tot_S1_CodN2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN2Column), value, dt760_172.Tot_S1_CodN2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN2(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN2Column), dt760_172.Tot_S1_CodN2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN3() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN3Column), dt760_172.Tot_S1_CodN3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN3Column), value, dt760_172.Tot_S1_CodN3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN3(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN3Column), dt760_172.Tot_S1_CodN3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN4() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN4Column), dt760_172.Tot_S1_CodN4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN4Column), value, dt760_172.Tot_S1_CodN4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN4(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN4Column), dt760_172.Tot_S1_CodN4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN5() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN5Column), dt760_172.Tot_S1_CodN5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN5Column), value, dt760_172.Tot_S1_CodN5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN5(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN5Column), dt760_172.Tot_S1_CodN5Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Tot_S1_CodN6() As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN6Column), dt760_172.Tot_S1_CodN6Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_172.Tot_S1_CodN6Column), value, dt760_172.Tot_S1_CodN6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Tot_S1_CodN6(bolNegative as Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_172.Tot_S1_CodN6Column), dt760_172.Tot_S1_CodN6Column.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
