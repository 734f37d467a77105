' Adds typed accessors to the _BIL_088Row row class of the dsTraBIL_Dichiarazione data set, one
' for each column of dtBIL_088 that it covers. Erro_ properties expose their column as Short and
' Bil_ properties as String. Each getter reads the cell through the DataRow indexer and passes it,
' with the column name, to GetFieldShort or GetFieldString. Each setter passes the current cell,
' the new value and the column name to SetField. The row class keeps no state of its own: every
' call looks the column up again on dtBIL_088, so the accessors can be called in any order and
' read the row's current contents.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Erro_ properties are typed Short, so turning the stored cell into a Short is left to
		''' GetFieldShort, as is handling an empty cell. A caller that assigns a wider value, such
		''' as an Integer holding 40000, fails the narrowing conversion to Short (range -32768 to
		''' 32767) before SetField is ever reached.
		''' </summary>
		Public Property Erro_N75() As Short
			Get
				' Me(column) indexes the row by the DataColumn object rather than by ordinal, so
				' the lookup still finds the right cell if columns are added to or reordered in
				' the table. The column name is passed alongside the raw cell value, not instead
				' of it.
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N75Column), Me.dtBIL_088.Erro_N75Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The setter gives SetField the cell's current content, read through the indexer,
				' together with the new value and the column name. Because arguments are evaluated
				' before the call, SetField always receives the old value before anything is
				' written.
				Me.SetField(Me(Me.dtBIL_088.Erro_N75Column), value, Me.dtBIL_088.Erro_N75Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N76() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N76Column), Me.dtBIL_088.Erro_N76Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N76Column), value, Me.dtBIL_088.Erro_N76Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N77() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N77Column), Me.dtBIL_088.Erro_N77Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N77Column), value, Me.dtBIL_088.Erro_N77Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N78() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N78Column), Me.dtBIL_088.Erro_N78Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N78Column), value, Me.dtBIL_088.Erro_N78Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The property names do not follow numeric order; this one sits among N75 to N83. Each
		''' property is bound only to bridator own named column, so reordering the declarations changes
		''' nothing.
		''' </summary>
		Public Property Erro_N68() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N68Column), Me.dtBIL_088.Erro_N68Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N68Column), value, Me.dtBIL_088.Erro_N68Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N79() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N79Column), Me.dtBIL_088.Erro_N79Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N79Column), value, Me.dtBIL_088.Erro_N79Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Erro_N97 is also out of numeric order, between N79 and N80. Only the column it names
		''' matters, so moving it would not change behaviour.
		''' </summary>
		Public Property Erro_N97() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N97Column), Me.dtBIL_088.Erro_N97Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N97Column), value, Me.dtBIL_088.Erro_N97Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N80() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N80Column), Me.dtBIL_088.Erro_N80Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N80Column), value, Me.dtBIL_088.Erro_N80Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N81() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N81Column), Me.dtBIL_088.Erro_N81Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N81Column), value, Me.dtBIL_088.Erro_N81Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N82() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N82Column), Me.dtBIL_088.Erro_N82Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N82Column), value, Me.dtBIL_088.Erro_N82Column.ColumnName)
			End Set
		End Property

		Public Property Erro_N83() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N83Column), Me.dtBIL_088.Erro_N83Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				Me.SetField(Me(Me.dtBIL_088.Erro_N83Column), value, Me.dtBIL_088.Erro_N83Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' From here the accessors switch to String columns and GetFieldString. The setters still
		''' use the same SetField call, now with a String argument, so a Nothing assigned by the
		''' caller reaches SetField unchanged.
		''' </summary>
		Public Property Bil_N03() As String
			Get
				' The indexer returns the cell as Object, so a null cell arrives in GetFieldString
				' as DBNull.Value rather than Nothing. Which string is returned for that case is
				' decided inside GetFieldString.
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N03Column), Me.dtBIL_088.Bil_N03Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N03Column), value, Me.dtBIL_088.Bil_N03Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Bil_N98 here, and Bil_N65 and Bil_N92 further down, break the ascending order of the
		''' Bil_ names. Each lookup goes through its own column member, so the position in the file
		''' carries no meaning.
		''' </summary>
		Public Property Bil_N98() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N98Column), Me.dtBIL_088.Bil_N98Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N98Column), value, Me.dtBIL_088.Bil_N98Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N06() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N06Column), Me.dtBIL_088.Bil_N06Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N06Column), value, Me.dtBIL_088.Bil_N06Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N08() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N08Column), Me.dtBIL_088.Bil_N08Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N08Column), value, Me.dtBIL_088.Bil_N08Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N12() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N12Column), Me.dtBIL_088.Bil_N12Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N12Column), value, Me.dtBIL_088.Bil_N12Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N13() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N13Column), Me.dtBIL_088.Bil_N13Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N13Column), value, Me.dtBIL_088.Bil_N13Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N14() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N14Column), Me.dtBIL_088.Bil_N14Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N14Column), value, Me.dtBIL_088.Bil_N14Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N15() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N15Column), Me.dtBIL_088.Bil_N15Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N15Column), value, Me.dtBIL_088.Bil_N15Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N16() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N16Column), Me.dtBIL_088.Bil_N16Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N16Column), value, Me.dtBIL_088.Bil_N16Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N20() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N20Column), Me.dtBIL_088.Bil_N20Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N20Column), value, Me.dtBIL_088.Bil_N20Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N22() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N22Column), Me.dtBIL_088.Bil_N22Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N22Column), value, Me.dtBIL_088.Bil_N22Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N23() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N23Column), Me.dtBIL_088.Bil_N23Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N23Column), value, Me.dtBIL_088.Bil_N23Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N26() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N26Column), Me.dtBIL_088.Bil_N26Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N26Column), value, Me.dtBIL_088.Bil_N26Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N65() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N65Column), Me.dtBIL_088.Bil_N65Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N65Column), value, Me.dtBIL_088.Bil_N65Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Bil_N92 reads and writes the Bil_N92Column member of dtBIL_088. Copying a neighbouring
		''' accessor without renaming every column reference would silently bind two properties to
		''' the same cell.
		''' </summary>
		Public Property Bil_N92() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N92Column), Me.dtBIL_088.Bil_N92Column.ColumnName)
			End Get
			Set(ByVal value As String)
				Me.SetField(Me(Me.dtBIL_088.Bil_N92Column), value, Me.dtBIL_088.Bil_N92Column.ColumnName)
			End Set
		End Property

		Public Property Bil_N27() As String
			Get
				' The getter evaluates Me.dtBIL_088.Bil_N27Column twice, once for the indexer and
				' once for the name. The cell and the name passed on agree only while that member
				' returns the same column on each read.
				Return Me.GetFieldString(Me(Me.dtBIL_088.Bil_N27Column), Me.dtBIL_088.Bil_N27Column.ColumnName)
			End Get
			Set(ByVal value As String)
				' The last accessor follows the same pattern as all the others. Adding a new
				' property of this kind first needs a matching column member on dtBIL_088, such as
				' Bil_N27Column here, otherwise the reference does not compile.
				Me.SetField(Me(Me.dtBIL_088.Bil_N27Column), value, Me.dtBIL_088.Bil_N27Column.ColumnName)
			End Set
		End Property

	End Class

End Class
