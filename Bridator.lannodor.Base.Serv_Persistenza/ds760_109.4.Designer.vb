Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_109
    Inherits DataSetBase
	
    Partial Public Class _760_109Row
		Inherits DataRowBase
		
        Public Property T94c3 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c3Column), dt760_109.T94c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T94c3Column), Value, dt760_109.T94c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T94c3(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c3Column), dt760_109.T94c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property T94c4 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c4Column), dt760_109.T94c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T94c4Column), Value, dt760_109.T94c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T94c4(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c4Column), dt760_109.T94c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T94c5 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c5Column), dt760_109.T94c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T94c5Column), Value, dt760_109.T94c5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T94c5(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T94c5Column), dt760_109.T94c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95_Ecc18_Ins As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc18_InsColumn), dt760_109.T95_Ecc18_InsColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95_Ecc18_InsColumn), Value, dt760_109.T95_Ecc18_InsColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95_Ecc18_Ins(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc18_InsColumn), dt760_109.T95_Ecc18_InsColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95_Ecc19_Ins As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc19_InsColumn), dt760_109.T95_Ecc19_InsColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95_Ecc19_InsColumn), Value, dt760_109.T95_Ecc19_InsColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95_Ecc19_Ins(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc19_InsColumn), dt760_109.T95_Ecc19_InsColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95_Ecc20_Ins As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc20_InsColumn), dt760_109.T95_Ecc20_InsColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95_Ecc20_InsColumn), Value, dt760_109.T95_Ecc20_InsColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95_Ecc20_Ins(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95_Ecc20_InsColumn), dt760_109.T95_Ecc20_InsColumn.ColumnName, bolNegative)
			End Get
        End Property

        Public Property T95_Ecc21_Ins As Long
            Get
                Return GetFieldlong(Me(dt760_109.T95_Ecc21_InsColumn), dt760_109.T95_Ecc21_InsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_109.T95_Ecc21_InsColumn), Value, dt760_109.T95_Ecc21_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T95_Ecc21_Ins(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T95_Ecc21_InsColumn), dt760_109.T95_Ecc21_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T95c1 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c1Column), dt760_109.T95c1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95c1Column), Value, dt760_109.T95c1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95c1(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c1Column), dt760_109.T95c1Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95c2 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c2Column), dt760_109.T95c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95c2Column), Value, dt760_109.T95c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95c2(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c2Column), dt760_109.T95c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95c3 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c3Column), dt760_109.T95c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95c3Column), Value, dt760_109.T95c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95c3(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c3Column), dt760_109.T95c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95c4 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c4Column), dt760_109.T95c4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95c4Column), Value, dt760_109.T95c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95c4(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c4Column), dt760_109.T95c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T95c5 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c5Column), dt760_109.T95c5Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T95c5Column), Value, dt760_109.T95c5Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T95c5(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T95c5Column), dt760_109.T95c5Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T96_Ecc18_Ins As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96_Ecc18_InsColumn), dt760_109.T96_Ecc18_InsColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T96_Ecc18_InsColumn), Value, dt760_109.T96_Ecc18_InsColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T96_Ecc18_Ins(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc18_InsColumn), dt760_109.T96_Ecc18_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T96_Ecc19_Ins As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc19_InsColumn), dt760_109.T96_Ecc19_InsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_109.T96_Ecc19_InsColumn), Value, dt760_109.T96_Ecc19_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T96_Ecc19_Ins(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc19_InsColumn), dt760_109.T96_Ecc19_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T96_Ecc20_Ins As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc20_InsColumn), dt760_109.T96_Ecc20_InsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_109.T96_Ecc20_InsColumn), Value, dt760_109.T96_Ecc20_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T96_Ecc20_Ins(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc20_InsColumn), dt760_109.T96_Ecc20_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T96_Ecc21_Ins As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc21_InsColumn), dt760_109.T96_Ecc21_InsColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_109.T96_Ecc21_InsColumn), Value, dt760_109.T96_Ecc21_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T96_Ecc21_Ins(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T96_Ecc21_InsColumn), dt760_109.T96_Ecc21_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T96c1 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c1Column), dt760_109.T96c1Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T96c1Column), Value, dt760_109.T96c1Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T96c1(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c1Column), dt760_109.T96c1Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T96c2 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c2Column), dt760_109.T96c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T96c2Column), Value, dt760_109.T96c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T96c2(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c2Column), dt760_109.T96c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property T96c3 As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c3Column), dt760_109.T96c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_109.T96c3Column), Value, dt760_109.T96c3Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property T96c3(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_109.T96c3Column), dt760_109.T96c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
