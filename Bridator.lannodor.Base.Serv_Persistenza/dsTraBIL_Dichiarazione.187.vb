Imports System.Data.Common

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' Every property here follows one pattern. The current cell is fetched through the DataRow
		''' indexer using the column object. That value and the column's name then go to a
		''' base-class helper. Each property name matches bridator column name, so a renamed column means
		''' renaming the property too.
		''' </summary>
		Public Property ComResAmmiCon4() As String
			Get
				' The indexer read runs before GetFieldString, so a deleted row fails here before
				' the helper sees anything.
				Return Me.GetFieldString(Me(Me.dtBIL_301.ComResAmmiCon4Column), Me.dtBIL_301.ComResAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				' The current cell value is read first and passed to SetField with the new value.
				' Setting a field on a deleted row therefore fails on that read, before anything
				' is stored.
				Me.SetField(Me(Me.dtBIL_301.ComResAmmiCon4Column), value, Me.dtBIL_301.ComResAmmiCon4Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' PrResAmmiCon4 repeats the ComResAmmiCon4 pattern exactly and only the column reference
		''' differs, so a new field in this block needs both a column on dtBIL_301 and a property
		''' pair that points at it.
		''' </summary>
		Public Property PrResAmmiCon4() As String
			Get
				' Me(column) uses the DataRow indexer keyed by a DataColumn object, which throws
				' an ArgumentException for a column that belongs to another table, so the row must
				' come from the dtBIL_301 table.
				Return Me.GetFieldString(Me(Me.dtBIL_301.PrResAmmiCon4Column), Me.dtBIL_301.PrResAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				' SetField takes its arguments in a fixed order: the stored cell value, then the
				' incoming value, then the column name. Swapping the first two would hand the
				' helper the new value as if it were already stored.
				Me.SetField(Me(Me.dtBIL_301.PrResAmmiCon4Column), value, Me.dtBIL_301.PrResAmmiCon4Column.ColumnName)
			End Set
		End Property

		Public Property CapResAmmiCon4() As String
			Get
				' The name comes from ColumnName when the call runs rather than from a literal, so
				' renaming the column in dtBIL_301 keeps the name passed to GetFieldString in step
				' without editing this line.
				Return Me.GetFieldString(Me(Me.dtBIL_301.CapResAmmiCon4Column), Me.dtBIL_301.CapResAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				' Worked trace: setting CapResAmmiCon4 to "00100" reads the current cell of
				' CapResAmmiCon4Column, then calls SetField(oldValue, "00100", that column's
				' ColumnName). What finally gets stored is decided inside SetField.
				Me.SetField(Me(Me.dtBIL_301.CapResAmmiCon4Column), value, Me.dtBIL_301.CapResAmmiCon4Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' IndResAmmiCon4 is typed As String like the rest, so callers always see text, and
		''' converting the raw cell object is left to GetFieldString.
		''' </summary>
		Public Property IndResAmmiCon4() As String
			Get
				' The indexer returns an Object, so a null cell reaches GetFieldString as
				' DBNull.Value unchanged, and the string a caller sees for that case is whatever
				' the helper returns.
				Return Me.GetFieldString(Me(Me.dtBIL_301.IndResAmmiCon4Column), Me.dtBIL_301.IndResAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				' The read uses the row's default version, so during a BeginEdit the value handed
				' to SetField as the old value is the proposed one, not the original.
				Me.SetField(Me(Me.dtBIL_301.IndResAmmiCon4Column), value, Me.dtBIL_301.IndResAmmiCon4Column.ColumnName)
			End Set
		End Property

		Public Property TelefonoAmmiCon4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.TelefonoAmmiCon4Column), Me.dtBIL_301.TelefonoAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				' Telephone values go through the same String path as every other field here, and
				' this setter applies no format check of its own.
				Me.SetField(Me(Me.dtBIL_301.TelefonoAmmiCon4Column), value, Me.dtBIL_301.TelefonoAmmiCon4Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' EMailAmmiCon4 closes the Con4 properties in this class, and the summary on
		''' CodFisAmmiCon5 marks where the next block starts.
		''' </summary>
		Public Property EMailAmmiCon4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.EMailAmmiCon4Column), Me.dtBIL_301.EMailAmmiCon4Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.EMailAmmiCon4Column), value, Me.dtBIL_301.EMailAmmiCon4Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Properties ending in Con5 make up their own block, built from the same residence and
		''' contact fields as the Con4 properties above. Keep each property's suffix in step with
		''' bridator column name when adding to a block.
		''' </summary>
		Public Property CodFisAmmiCon5() As String
			Get
				' Unlike the Con4 properties here, the Con5 block opens with CodFis and CodComRes
				' accessors, which read their own columns and share none with Con4.
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodFisAmmiCon5Column), Me.dtBIL_301.CodFisAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.CodFisAmmiCon5Column), value, Me.dtBIL_301.CodFisAmmiCon5Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CodComResAmmiCon5 and ComResAmmiCon5 are separate columns, so writing one leaves the
		''' other as it was, and keeping the two consistent falls to the caller.
		''' </summary>
		Public Property CodComResAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodComResAmmiCon5Column), Me.dtBIL_301.CodComResAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.CodComResAmmiCon5Column), value, Me.dtBIL_301.CodComResAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property ComResAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.ComResAmmiCon5Column), Me.dtBIL_301.ComResAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				' A Con5 setter touches only its Con5 column; assigning ComResAmmiCon5 never
				' changes ComResAmmiCon4 even when both hold the same kind of data.
				Me.SetField(Me(Me.dtBIL_301.ComResAmmiCon5Column), value, Me.dtBIL_301.ComResAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property PrResAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.PrResAmmiCon5Column), Me.dtBIL_301.PrResAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.PrResAmmiCon5Column), value, Me.dtBIL_301.PrResAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property CapResAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.CapResAmmiCon5Column), Me.dtBIL_301.CapResAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				' Worked trace: CapResAmmiCon5 = "20100" reads CapResAmmiCon5Column's current cell
				' and passes it, "20100" and that column's name to SetField, exactly as the Con4
				' setter does for its own column.
				Me.SetField(Me(Me.dtBIL_301.CapResAmmiCon5Column), value, Me.dtBIL_301.CapResAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property IndResAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.IndResAmmiCon5Column), Me.dtBIL_301.IndResAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.IndResAmmiCon5Column), value, Me.dtBIL_301.IndResAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property TelefonoAmmiCon5() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.TelefonoAmmiCon5Column), Me.dtBIL_301.TelefonoAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.TelefonoAmmiCon5Column), value, Me.dtBIL_301.TelefonoAmmiCon5Column.ColumnName)
			End Set
		End Property

		Public Property EMailAmmiCon5() As String
			Get
				' Reading EMailAmmiCon5 has no side effects here beyond the indexer read and the
				' helper call, so the getter can be called repeatedly.
				Return Me.GetFieldString(Me(Me.dtBIL_301.EMailAmmiCon5Column), Me.dtBIL_301.EMailAmmiCon5Column.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.EMailAmmiCon5Column), value, Me.dtBIL_301.EMailAmmiCon5Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The PresDir block holds the same kinds of fields as the Con5 block, each backed by bridator
		''' own column.
		''' </summary>
		Public Property CodFisPresDir() As String
			Get
				' The PresDir getters look up their columns through dtBIL_301 on every call, so
				' the row holds no cached copy that could drift from the table.
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodFisPresDirColumn), Me.dtBIL_301.CodFisPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.CodFisPresDirColumn), value, Me.dtBIL_301.CodFisPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property CodComResPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodComResPresDirColumn), Me.dtBIL_301.CodComResPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				' When copying a PresDir property to make a new one, all three column references
				' in the getter and setter must be changed together, or the value would be read
				' from one column and written to another.
				Me.SetField(Me(Me.dtBIL_301.CodComResPresDirColumn), value, Me.dtBIL_301.CodComResPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property ComResPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.ComResPresDirColumn), Me.dtBIL_301.ComResPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.ComResPresDirColumn), value, Me.dtBIL_301.ComResPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property PrResPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.PrResPresDirColumn), Me.dtBIL_301.PrResPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.PrResPresDirColumn), value, Me.dtBIL_301.PrResPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property CapResPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.CapResPresDirColumn), Me.dtBIL_301.CapResPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				' CapResPresDir passes its value straight through to SetField without trimming or
				' padding, so any such rule has to live in the helper or the column.
				Me.SetField(Me(Me.dtBIL_301.CapResPresDirColumn), value, Me.dtBIL_301.CapResPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property IndResPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.IndResPresDirColumn), Me.dtBIL_301.IndResPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.IndResPresDirColumn), value, Me.dtBIL_301.IndResPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property TelefonoPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.TelefonoPresDirColumn), Me.dtBIL_301.TelefonoPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.TelefonoPresDirColumn), value, Me.dtBIL_301.TelefonoPresDirColumn.ColumnName)
			End Set
		End Property

		Public Property EMailPresDir() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.EMailPresDirColumn), Me.dtBIL_301.EMailPresDirColumn.ColumnName)
			End Get
			Set(value As String)
				' EMailPresDir ends the PresDir block, and the next summary opens the PresDel
				' block.
				Me.SetField(Me(Me.dtBIL_301.EMailPresDirColumn), value, Me.dtBIL_301.EMailPresDirColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The PresDel block starts here and uses the same accessor pattern and the same column
		''' naming.
		''' </summary>
		Public Property CodFisPresDel() As String
			Get
				' CodFisPresDel reads and writes CodFisPresDelColumn only, so the PresDir and
				' PresDel codes for the same field are stored independently.
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodFisPresDelColumn), Me.dtBIL_301.CodFisPresDelColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.CodFisPresDelColumn), value, Me.dtBIL_301.CodFisPresDelColumn.ColumnName)
			End Set
		End Property

		Public Property CodComResPresDel() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.CodComResPresDelColumn), Me.dtBIL_301.CodComResPresDelColumn.ColumnName)
			End Get
			Set(value As String)
				Me.SetField(Me(Me.dtBIL_301.CodComResPresDelColumn), value, Me.dtBIL_301.CodComResPresDelColumn.ColumnName)
			End Set
		End Property

		Public Property ComResPresDel() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.ComResPresDelColumn), Me.dtBIL_301.ComResPresDelColumn.ColumnName)
			End Get
			Set(value As String)
				' ComResPresDel and CodComResPresDel are distinct columns, like their PresDir and
				' Con5 counterparts, and nothing in these accessors ties one to the other.
				Me.SetField(Me(Me.dtBIL_301.ComResPresDelColumn), value, Me.dtBIL_301.ComResPresDelColumn.ColumnName)
			End Set
		End Property

		Public Property PrResPresDel() As String
			Get
				Return Me.GetFieldString(Me(Me.dtBIL_301.PrResPresDelColumn), Me.dtBIL_301.PrResPresDelColumn.ColumnName)
			End Get
			Set(value As String)
				' PrResPresDel is the last accessor in this class and keeps the read-then-set
				' order, so the setter's first argument is always the value in the cell just
				' before the assignment.
				Me.SetField(Me(Me.dtBIL_301.PrResPresDelColumn), value, Me.dtBIL_301.PrResPresDelColumn.ColumnName)
			End Set
		End Property

    End Class

End Class
