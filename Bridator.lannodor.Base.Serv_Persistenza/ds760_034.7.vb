' Gives typed Decimal access to the amount columns of one row of the ds760_034 data set through
' the nested _760_034Row class. Each column gets two properties under one name. One is read/write,
' with a getter and setter that route through the base row's GetFieldDec and SetField; the other
' is a read-only overload that forwards a caller-chosen Boolean to GetFieldDec in place of the
' fixed False. The properties hold no state of their own, since all data lives in the row's cells,
' addressed through the column objects exposed by dt760_034, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
	Inherits DataSetBase

	Partial Public Class _760_034Row
		Inherits DataRowBase
		
		
		''' <summary>
		''' Read/write accessor for one column, and every column below repeats this shape; a new
		''' column is added by copying a pair and changing all of its column references, in getter,
		''' setter and overload alike.
		''' </summary>
		Public Property I_ImpSosQ8() As Decimal
			Get
				' The cell's current content is fetched through the row's default indexer keyed by
				' the column object and handed to GetFieldDec with the column's own ColumnName, so
				' the name follows the table definition instead of being typed as a literal.
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ8Column), dt760_034.I_ImpSosQ8Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				' SetField receives the cell's current content first and the new value second,
				' plus the column name, so the base class sees both old and new content of the
				' cell.
				Me.SetField(Me(dt760_034.I_ImpSosQ8Column), value, dt760_034.I_ImpSosQ8Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' VB picks the overload by argument list: row.I_ImpSosQ8 selects the read/write property
		''' and row.I_ImpSosQ8(True) selects this one. Because the parameterless getter passes
		''' False, row.I_ImpSosQ8(False) returns exactly what row.I_ImpSosQ8 returns; only True
		''' changes the call made to GetFieldDec.
		''' </summary>
		Public ReadOnly Property I_ImpSosQ8(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ8Column), dt760_034.I_ImpSosQ8Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Getter and setter must name the same column; if they drifted apart, a value written here
		''' would be read back from a different cell.
		''' </summary>
		Public Property I_ImpSosQ9() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ9Column), dt760_034.I_ImpSosQ9Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ9Column), value, dt760_034.I_ImpSosQ9Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Being ReadOnly, this overload cannot be assigned, so a line such as row.I_ImpSosQ9(True)
		''' = x does not compile and writes always go through the parameterless form.
		''' </summary>
		Public ReadOnly Property I_ImpSosQ9(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ9Column), dt760_034.I_ImpSosQ9Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ14() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ14Column), dt760_034.I_ImpSosQ14Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ14Column), value, dt760_034.I_ImpSosQ14Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ14(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ14Column), dt760_034.I_ImpSosQ14Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Setting this column leaves the rest of the row untouched, since each setter calls
		''' SetField on its own column only and no property here derives one column from another.
		''' </summary>
		Public Property I_ImpSosIAS() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosIASColumn), dt760_034.I_ImpSosIASColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosIASColumn), value, dt760_034.I_ImpSosIASColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosIAS(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosIASColumn), dt760_034.I_ImpSosIASColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The column's ColumnName, not the property name, is what GetFieldDec and SetField
		''' receive, so renaming the column in the table flows through here without editing this
		''' code.
		''' </summary>
		Public Property I_ImpSosQ19_Ires() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ19_IresColumn), dt760_034.I_ImpSosQ19_IresColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ19_IresColumn), value, dt760_034.I_ImpSosQ19_IresColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ19_Ires(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ19_IresColumn), dt760_034.I_ImpSosQ19_IresColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ20() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ20Column), dt760_034.I_ImpSosQ20Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ20Column), value, dt760_034.I_ImpSosQ20Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ20(ByVal bolNegative As Boolean) As Decimal
			Get
				' bolNegative is passed straight through without inspection; any effect it has on
				' the returned Decimal is decided inside GetFieldDec.
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ20Column), dt760_034.I_ImpSosQ20Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ24() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ24Column), dt760_034.I_ImpSosQ24Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ24Column), value, dt760_034.I_ImpSosQ24Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ24(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ24Column), dt760_034.I_ImpSosQ24Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The c4 and c6 variants of Q25 are distinct columns with separate cells; neither property
		''' reads or writes the other.
		''' </summary>
		Public Property I_ImpSosQ25c4() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ25c4Column), dt760_034.I_ImpSosQ25c4Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ25c4Column), value, dt760_034.I_ImpSosQ25c4Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ25c4(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ25c4Column), dt760_034.I_ImpSosQ25c4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ25c6() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ25c6Column), dt760_034.I_ImpSosQ25c6Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ25c6Column), value, dt760_034.I_ImpSosQ25c6Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ25c6(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ25c6Column), dt760_034.I_ImpSosQ25c6Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ28() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ28Column), dt760_034.I_ImpSosQ28Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ28Column), value, dt760_034.I_ImpSosQ28Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ28(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ28Column), dt760_034.I_ImpSosQ28Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ37() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ37Column), dt760_034.I_ImpSosQ37Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ37Column), value, dt760_034.I_ImpSosQ37Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ37(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ37Column), dt760_034.I_ImpSosQ37Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ38c2() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ38c2Column), dt760_034.I_ImpSosQ38c2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ38c2Column), value, dt760_034.I_ImpSosQ38c2Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ38c2(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ38c2Column), dt760_034.I_ImpSosQ38c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ42() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ42Column), dt760_034.I_ImpSosQ42Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ42Column), value, dt760_034.I_ImpSosQ42Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ42(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ42Column), dt760_034.I_ImpSosQ42Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Saldo and IAcc for Q48, and likewise for Q49 below, are stored as separate columns, and
		''' nothing in this class combines them, so any total of the two has to be computed by the
		''' caller.
		''' </summary>
		Public Property I_ImpSosQ48Saldo() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ48SaldoColumn), dt760_034.I_ImpSosQ48SaldoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ48SaldoColumn), value, dt760_034.I_ImpSosQ48SaldoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ48Saldo(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ48SaldoColumn), dt760_034.I_ImpSosQ48SaldoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ48IAcc() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ48IAccColumn), dt760_034.I_ImpSosQ48IAccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ48IAccColumn), value, dt760_034.I_ImpSosQ48IAccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ48IAcc(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ48IAccColumn), dt760_034.I_ImpSosQ48IAccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ49Saldo() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ49SaldoColumn), dt760_034.I_ImpSosQ49SaldoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ49SaldoColumn), value, dt760_034.I_ImpSosQ49SaldoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ49Saldo(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ49SaldoColumn), dt760_034.I_ImpSosQ49SaldoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ49IAcc() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ49IAccColumn), dt760_034.I_ImpSosQ49IAccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ49IAccColumn), value, dt760_034.I_ImpSosQ49IAccColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property I_ImpSosQ49IAcc(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ49IAccColumn), dt760_034.I_ImpSosQ49IAccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property I_ImpSosQ52() As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ52Column), dt760_034.I_ImpSosQ52Column.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_034.I_ImpSosQ52Column), value, dt760_034.I_ImpSosQ52Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' A caller holding the flag in a variable can pass it here and read either form of the Q52
		''' value through one call, without branching between the two overloads.
		''' </summary>
		Public ReadOnly Property I_ImpSosQ52(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(dt760_034.I_ImpSosQ52Column), dt760_034.I_ImpSosQ52Column.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
