' Adds typed properties to the IVA_017 row of the dsTraIva_Dichiarazione data set, one for each
' column it exposes. Every accessor looks up its column through dtIVA_017 and reads the row's
' current cell with Me(column). It passes that cell and the column name to a DataRowBase helper
' picked by the column's type: GetFieldString, GetFieldlong, GetFieldShort or GetFieldDec to read,
' and SetField to write. Long and Decimal columns come in pairs. One is a read-write property that
' passes False as the sign flag, and the other is a read-only overload that forwards the caller's
' bolNegative, so the two differ only in that argument.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.Common
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class dsTraIva_Dichiarazione
	Inherits DataSetBase

	Partial Public Class _IVA_017Row
		Inherits DataRowBase

		''' <summary>
		''' Text column. GetFieldString takes no sign flag, so F32 and F33 have no bolNegative
		''' overload.
		''' </summary>
		Public Property F32() As String
			Get
				Return GetFieldString(Me(dtIVA_017.F32Column), dtIVA_017.F32Column.ColumnName)
			End Get
			Set(ByVal value As String)
				' SetField gets the row's current cell value as well as the new value and the
				' column name. The setter does nothing else, so any conversion or handling the
				' write needs happens inside that helper.
				SetField(Me(dtIVA_017.F32Column), value, dtIVA_017.F32Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same text pattern as F32, bound to its own column. Reads and writes touch only that cell
		''' of this row.
		''' </summary>
		Public Property F33() As String
			Get
				Return GetFieldString(Me(dtIVA_017.F33Column), dtIVA_017.F33Column.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dtIVA_017.F33Column), value, dtIVA_017.F33Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reads with the flag fixed to False, so for the same stored value F34OpEsentiVE and
		''' F34OpEsentiVE(False) return the same Long.
		''' </summary>
		Public Property F34OpEsentiVE() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34OpEsentiVEColumn), dtIVA_017.F34OpEsentiVEColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34OpEsentiVEColumn), value, dtIVA_017.F34OpEsentiVEColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Exposes the same column for callers that need GetFieldlong's bolNegative behaviour. It
		''' is read-only, so writes to this column always go through the parameterless property.
		''' </summary>
		Public ReadOnly Property F34OpEsentiVE(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34OpEsentiVEColumn), dtIVA_017.F34OpEsentiVEColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pair pattern as F34OpEsentiVE, bound to its own column. The two properties never
		''' read or write each other's cell.
		''' </summary>
		Public Property F34OpEsentiEsc() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34OpEsentiEscColumn), dtIVA_017.F34OpEsentiEscColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34OpEsentiEscColumn), value, dtIVA_017.F34OpEsentiEscColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34OpEsentiEsc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34OpEsentiEscColumn), dtIVA_017.F34OpEsentiEscColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' F34c1 through F34c9 are identical apart from the column they bind. A new box needs both
		''' the property and its bolNegative overload on the matching dtIVA_017 column, or callers
		''' that pass the flag will not compile.
		''' </summary>
		Public Property F34c1() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c1Column), dtIVA_017.F34c1Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c1Column), value, dtIVA_017.F34c1Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Forwards bolNegative unchanged. Passing False gives exactly what the parameterless F34c1
		''' returns.
		''' </summary>
		Public ReadOnly Property F34c1(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c1Column), dtIVA_017.F34c1Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c2() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c2Column), dtIVA_017.F34c2Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c2Column), value, dtIVA_017.F34c2Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c2(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c2Column), dtIVA_017.F34c2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c3() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c3Column), dtIVA_017.F34c3Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c3Column), value, dtIVA_017.F34c3Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c3Column), dtIVA_017.F34c3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c4() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c4Column), dtIVA_017.F34c4Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c4Column), value, dtIVA_017.F34c4Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c4(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c4Column), dtIVA_017.F34c4Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c5() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c5Column), dtIVA_017.F34c5Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c5Column), value, dtIVA_017.F34c5Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c5(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c5Column), dtIVA_017.F34c5Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same Long pair as the other boxes. If this property were bound to another box's column,
		''' both accessors would silently read and write that box instead.
		''' </summary>
		Public Property F34c6() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c6Column), dtIVA_017.F34c6Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c6Column), value, dtIVA_017.F34c6Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c6(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c6Column), dtIVA_017.F34c6Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c7() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c7Column), dtIVA_017.F34c7Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c7Column), value, dtIVA_017.F34c7Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c7(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c7Column), dtIVA_017.F34c7Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c8() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c8Column), dtIVA_017.F34c8Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c8Column), value, dtIVA_017.F34c8Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c8(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c8Column), dtIVA_017.F34c8Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F34c9() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c9Column), dtIVA_017.F34c9Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F34c9Column), value, dtIVA_017.F34c9Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property F34c9(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F34c9Column), dtIVA_017.F34c9Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Short column read with GetFieldShort, which takes no sign argument, so it has no
		''' bolNegative overload. Assigned values must fit Short, from -32768 to 32767.
		''' </summary>
		Public Property F34Calc10() As Short
			Get
				Return GetFieldShort(Me(dtIVA_017.F34Calc10Column), dtIVA_017.F34Calc10Column.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(dtIVA_017.F34Calc10Column), value, dtIVA_017.F34Calc10Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Separate Short column kept beside F34Calc10. Nothing in this class links the two or
		''' derives one from the other, so code that needs them consistent must set both.
		''' </summary>
		Public Property F34c10Man() As Short
			Get
				Return GetFieldShort(Me(dtIVA_017.F34c10ManColumn), dtIVA_017.F34c10ManColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				SetField(Me(dtIVA_017.F34c10ManColumn), value, dtIVA_017.F34c10ManColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Box 10 is Decimal, while boxes 1 to 9 are Long, so it is read with GetFieldDec. Bridator
		''' value, and the value passed to SetField, must stay Decimal to match this getter.
		''' </summary>
		Public Property F34c10() As Decimal
			Get
				Return GetFieldDec(Me(dtIVA_017.F34c10Column), dtIVA_017.F34c10Column.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				SetField(Me(dtIVA_017.F34c10Column), value, dtIVA_017.F34c10Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Forwards bolNegative to GetFieldDec the same way the Long overloads forward it to
		''' GetFieldlong. As a Decimal, it keeps fractional parts that the Long boxes cannot hold.
		''' </summary>
		Public ReadOnly Property F34c10(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dtIVA_017.F34c10Column), dtIVA_017.F34c10Column.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The Long pair pattern resumes after box 10. F35, F36 and F37 each read and write their
		''' own dtIVA_017 column.
		''' </summary>
		Public Property F35() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F35Column), dtIVA_017.F35Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F35Column), value, dtIVA_017.F35Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Read-only overload over the F35 column. Calling it with False matches the parameterless
		''' getter.
		''' </summary>
		Public ReadOnly Property F35(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F35Column), dtIVA_017.F35Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F36() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F36Column), dtIVA_017.F36Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F36Column), value, dtIVA_017.F36Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same forwarding as the other overloads. F36 is written only through its parameterless
		''' setter.
		''' </summary>
		Public ReadOnly Property F36(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F36Column), dtIVA_017.F36Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property F37() As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F37Column), dtIVA_017.F37Column.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dtIVA_017.F37Column), value, dtIVA_017.F37Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Last overload in the row class. It reads the F37 column with the caller's flag and never
		''' writes.
		''' </summary>
		Public ReadOnly Property F37(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dtIVA_017.F37Column), dtIVA_017.F37Column.ColumnName, bolNegative)
			End Get
		End Property

	End Class

End Class
