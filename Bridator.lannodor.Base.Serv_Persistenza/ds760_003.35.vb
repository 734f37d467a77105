Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
	Inherits DataSetBase

#Region "_760_003Row"

	''' <summary>
	''' Classe che rappresenta una riga della tabella interna _760_003
	''' </summary>
	Partial Public Class _760_003Row
		Inherits DataRowBase

#Region "Property di accesso ai campi"


		''' <summary>
		''' The plain getter always passes False as the negative flag, so it returns the stored
		''' value as it is. The setter has no flag and writes exactly what it is given, so a value
		''' read through the negative overload and then written back is stored in that read form.
		''' </summary>
		Public Overloads Property S113c1() As Long
			Get
				' GetFieldlong receives two things: what the row's default indexer returns for
				' S113c1Column, and that same column's ColumnName. Nothing in this getter converts
				' or checks the value, so any handling of null or non-Long content is left to
				' GetFieldlong.
				Return Me.GetFieldlong(Me(dt760_003.S113c1Column), dt760_003.S113c1Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' Each call passes a column together with that same column's ColumnName. When
				' copying this block for a new field, change both, or SetField will receive a name
				' that does not match the column being written.
				Me.SetField(Me(dt760_003.S113c1Column), Value, dt760_003.S113c1Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This overload is read-only. It only forwards bolNegative to GetFieldlong, and with False
		''' it returns the same as the plain S113c1 getter.
		''' </summary>
		Public Overloads ReadOnly Property S113c1(ByVal bolNegative As Boolean) As Long
			Get
				' This overload takes a parameter and is ReadOnly. An assignment such as
				' row.S113c1 = 5 therefore binds to the parameterless property, and
				' row.S113c1(True) = 5 does not compile.
				Return Me.GetFieldlong(Me(dt760_003.S113c1Column), dt760_003.S113c1Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S113c2 repeats the S113c1 shape. Each access looks up S113c2Column through dt760_003
		''' again, and the row object keeps no cached copy of the column or its value.
		''' </summary>
		Public Overloads Property S113c2() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c2Column), dt760_003.S113c2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' Every setter in this class passes the same three arguments to SetField in the
				' same order: the column's current content from the indexer, the new Value, and
				' the column's name.
				Me.SetField(Me(dt760_003.S113c2Column), Value, dt760_003.S113c2Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' row.S113c2(False) makes exactly the same GetFieldlong call as row.S113c2. Only passing
		''' True can change the result, and GetFieldlong decides that change.
		''' </summary>
		Public Overloads ReadOnly Property S113c2(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c2Column), dt760_003.S113c2Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S113c3 through S113c7 copy the S113c1 getters and setters line for line. None of them
		''' shares a helper in this class, so a change to how Long columns are read must be made in
		''' each getter separately.
		''' </summary>
		Public Overloads Property S113c3() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c3Column), dt760_003.S113c3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c3Column), Value, dt760_003.S113c3Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c3(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c3Column), dt760_003.S113c3Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Each property name matches its column name one to one, for example S113c4 with
		''' S113c4Column. Keeping that match lets a reader find the accessor for a column by its
		''' name.
		''' </summary>
		Public Overloads Property S113c4() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c4Column), dt760_003.S113c4Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c4Column), Value, dt760_003.S113c4Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c4(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c4Column), dt760_003.S113c4Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Value is a 64-bit Long, so this setter accepts anything from about -9.2e18 to 9.2e18.
		''' Whether the column accepts that value is left to SetField and the column definition.
		''' </summary>
		Public Overloads Property S113c5() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c5Column), dt760_003.S113c5Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c5Column), Value, dt760_003.S113c5Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c5(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c5Column), dt760_003.S113c5Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' For example, after row.S113c6 = 42, both row.S113c6 and row.S113c6(False) call
		''' GetFieldlong with the same three arguments and so return the same result.
		''' </summary>
		Public Overloads Property S113c6() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c6Column), dt760_003.S113c6Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c6Column), Value, dt760_003.S113c6Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c6(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c6Column), dt760_003.S113c6Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S113c7() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c7Column), dt760_003.S113c7Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c7Column), Value, dt760_003.S113c7Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c7(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c7Column), dt760_003.S113c7Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' S113c10, S113c11, S113c12 and S113c16 are more Long fields with the same read-write
		''' property and read-only bolNegative overload.
		''' </summary>
		Public Overloads Property S113c10() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c10Column), dt760_003.S113c10Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c10Column), Value, dt760_003.S113c10Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c10(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c10Column), dt760_003.S113c10Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S113c11() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c11Column), dt760_003.S113c11Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c11Column), Value, dt760_003.S113c11Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c11(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c11Column), dt760_003.S113c11Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S113c12() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c12Column), dt760_003.S113c12Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c12Column), Value, dt760_003.S113c12Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c12(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c12Column), dt760_003.S113c12Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' String fields go through GetFieldString and have no negative overload. S113c17,
		''' VarDimCod41, VarDimCod70 and VarAumCod61 follow the same pattern.
		''' </summary>
		Public Property S113c15() As String
			Get
				' GetFieldString takes only the indexer result and the column name, with no flag.
				' Whatever it returns for empty or null content is decided inside it, not here.
				Return Me.GetFieldString(Me(dt760_003.S113c15Column), dt760_003.S113c15Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				' SetField is called with a String here, a Long in the Long setters and a Short in
				' the Short setters, so it must accept all three value types.
				Me.SetField(Me(dt760_003.S113c15Column), Value, dt760_003.S113c15Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' S113c16 is a Long field placed between the String fields S113c15 and S113c17. It still
		''' keeps the Long pair shape, unlike its neighbours.
		''' </summary>
		Public Overloads Property S113c16() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c16Column), dt760_003.S113c16Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.S113c16Column), Value, dt760_003.S113c16Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S113c16(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.S113c16Column), dt760_003.S113c16Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property S113c17() As String
			Get
				Return Me.GetFieldString(Me(dt760_003.S113c17Column), dt760_003.S113c17Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_003.S113c17Column), Value, dt760_003.S113c17Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VarDimCod41 is a String column named alongside the Long VarDimVal41 below. The two are
		''' separate columns, and setting one never writes the other in this class.
		''' </summary>
		Public Property VarDimCod41() As String
			Get
				Return Me.GetFieldString(Me(dt760_003.VarDimCod41Column), dt760_003.VarDimCod41Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_003.VarDimCod41Column), Value, dt760_003.VarDimCod41Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VarDimVal41 is read and written without reference to VarDimCod41. Nothing here checks
		''' that a value has a matching code, so callers must keep the two consistent.
		''' </summary>
		Public Overloads Property VarDimVal41() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarDimVal41Column), dt760_003.VarDimVal41Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.VarDimVal41Column), Value, dt760_003.VarDimVal41Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarDimVal41Column), dt760_003.VarDimVal41Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' VarDimCod70 and VarDimVal70 form another code and value pair. As with the 41 pair, each
		''' setter writes only its own column.
		''' </summary>
		Public Property VarDimCod70() As String
			Get
				Return Me.GetFieldString(Me(dt760_003.VarDimCod70Column), dt760_003.VarDimCod70Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_003.VarDimCod70Column), Value, dt760_003.VarDimCod70Column.ColumnName)
			End Set
		End Property

		Public Overloads Property VarDimVal70() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarDimVal70Column), dt760_003.VarDimVal70Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.VarDimVal70Column), Value, dt760_003.VarDimVal70Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property VarDimVal70(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarDimVal70Column), dt760_003.VarDimVal70Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Short fields go through GetFieldShort and also have no negative overload, and S113GG
		''' follows the same pattern. Only the Long fields offer a read with bolNegative.
		''' </summary>
		Public Property S113GGCalc() As Short
			Get
				' GetFieldShort returns a Short, whose range is -32,768 to 32,767. A caller
				' holding an Integer or Long must narrow it before calling the setter; CShort
				' throws OverflowException when the value is out of range, for example
				' CShort(40000).
				Return Me.GetFieldShort(Me(dt760_003.S113GGCalcColumn), dt760_003.S113GGCalcColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(dt760_003.S113GGCalcColumn), Value, dt760_003.S113GGCalcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' S113GG and S113GGCalc are separate columns. Writing one leaves the other unchanged here,
		''' so any relation between them must be kept by the callers.
		''' </summary>
		Public Property S113GG() As Short
			Get
				Return Me.GetFieldShort(Me(dt760_003.S113GGColumn), dt760_003.S113GGColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(dt760_003.S113GGColumn), Value, dt760_003.S113GGColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VarAumCod61 is a String code column. Its setter writes only this column and leaves
		''' VarAumVal61 untouched.
		''' </summary>
		Public Property VarAumCod61() As String
			Get
				Return Me.GetFieldString(Me(dt760_003.VarAumCod61Column), dt760_003.VarAumCod61Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_003.VarAumCod61Column), Value, dt760_003.VarAumCod61Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VarAumVal61 is the Long value stored next to VarAumCod61. It is read with False here,
		''' and the bolNegative form follows below.
		''' </summary>
		Public Overloads Property VarAumVal61() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarAumVal61Column), dt760_003.VarAumVal61Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(dt760_003.VarAumVal61Column), Value, dt760_003.VarAumVal61Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property VarAumVal61(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.VarAumVal61Column), dt760_003.VarAumVal61Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Like every Long field here, this one comes as a read-write property paired with a
		''' read-only bolNegative overload. A new Long field needs both parts to offer the same ways
		''' of reading.
		''' </summary>
		Public Overloads Property FinEticaDet() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_003.FinEticaDetColumn), dt760_003.FinEticaDetColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' Writing FinEticaDet uses the same three-argument SetField as every other setter.
				' The Long is passed on exactly as given, with no sign adjustment here.
				Me.SetField(Me(dt760_003.FinEticaDetColumn), Value, dt760_003.FinEticaDetColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property FinEticaDet(ByVal bolNegative As Boolean) As Long
			Get
				' bolNegative is passed through unchanged, so True and False differ only in what
				' GetFieldlong does with them.
				Return Me.GetFieldlong(Me(dt760_003.FinEticaDetColumn), dt760_003.FinEticaDetColumn.ColumnName, bolNegative)
			End Get
		End Property

#End Region


	End Class


#End Region

End Class
