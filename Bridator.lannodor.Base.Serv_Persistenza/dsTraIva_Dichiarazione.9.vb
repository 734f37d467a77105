' Typed get and set accessors for the Inc3 and Inc4 columns of an _IVA_001Row, a row class nested
' in the dataset. Each getter takes the row's current value through the row indexer, using a
' column object reached through dtIVA_001. It hands that value and the column's name to
' GetFieldString, or to GetFieldShort for the one Short column. Each setter passes the current
' value, the new value and the column name to SetField from DataRowBase. SessoInc3 and
' TipoSoggInc3 first test the new value against a fixed list, and they skip SetField when the test
' fails.
Imports System
Imports System.Data
Imports System.Linq
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsTraIva_Dichiarazione
	Inherits DataSetBase

	Partial Public Class _IVA_001Row
		Inherits DataRowBase

		''' <summary>
		''' Every string accessor in this class follows the same shape, and only the column changes.
		''' Me(column) supplies the row's current value, and the matching ColumnName is passed with
		''' it. Adding a column means copying this shape with both column references pointing at the
		''' same column.
		''' </summary>
		Public Property OraVarCarInc3() As String
			Get
				' Both arguments must name the same column. If the name is taken from a different
				' column than the one read through the indexer, the helper gets a value and a name
				' that do not match.
				Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarCarInc3Column), dtIVA_001.OraVarCarInc3Column.ColumnName)
			End Get
			Set(value As String)

				' The setter reads the old value through Me(column) before SetField runs, so
				' SetField receives old value, new value and column name in that order.
				Me.SetField(Me(Me.dtIVA_001.OraVarCarInc3Column), value, dtIVA_001.OraVarCarInc3Column.ColumnName)

			End Set
		End Property

		Public Property DatVarAnaInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarAnaInc3Column), dtIVA_001.DatVarAnaInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.DatVarAnaInc3Column), value, dtIVA_001.DatVarAnaInc3Column.ColumnName)

			End Set
		End Property

		Public Property OraVarAnaInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarAnaInc3Column), dtIVA_001.OraVarAnaInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.OraVarAnaInc3Column), value, dtIVA_001.OraVarAnaInc3Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' No format or length check happens here. Whatever string the caller gives, including
		''' Nothing, goes straight to SetField.
		''' </summary>
		Public Property CodFisInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CodFisInc3Column), dtIVA_001.CodFisInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CodFisInc3Column), value, dtIVA_001.CodFisInc3Column.ColumnName)

			End Set
		End Property

		Public Property CognomeInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CognomeInc3Column), dtIVA_001.CognomeInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CognomeInc3Column), value, dtIVA_001.CognomeInc3Column.ColumnName)

			End Set
		End Property

		Public Property NomeInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.NomeInc3Column), dtIVA_001.NomeInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.NomeInc3Column), value, dtIVA_001.NomeInc3Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Only the setter checks the allowed list. The getter returns whatever GetFieldString
		''' yields for the column, even if that value was stored by other means.
		''' </summary>
		Public Property SessoInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.SessoInc3Column), dtIVA_001.SessoInc3Column.ColumnName)
			End Get
			Set(value As String)

				' The check is a whole-entry test on the list string, so a value passes if it
				' equals one entry of " |M|F": "M", "F" and " " are accepted, while "X" is
				' rejected. A Nothing value skips the test and clears the column.
				If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString()) Then
					' A rejected value is only reported: the setter returns normally and the
					' field keeps bridator previous contents. Callers can tell it was rejected only
					' by reading the property back.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc3 della tabella IVA_001", value.ToString()))
				Else
					' This call is reached in two cases: the value is Nothing, or it matches one
					' of the list entries. Either value goes on to SetField as given.
					Me.SetField(Me(Me.dtIVA_001.SessoInc3Column), value, dtIVA_001.SessoInc3Column.ColumnName)
				End If

			End Set
		End Property

		''' <summary>
		''' The birth-date column is typed as a string, so this setter does no date parsing or range
		''' check.
		''' </summary>
		Public Property DatNasInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.DatNasInc3Column), dtIVA_001.DatNasInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.DatNasInc3Column), value, dtIVA_001.DatNasInc3Column.ColumnName)

			End Set
		End Property

		Public Property CodComNasInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CodComNasInc3Column), dtIVA_001.CodComNasInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CodComNasInc3Column), value, dtIVA_001.CodComNasInc3Column.ColumnName)

			End Set
		End Property

		Public Property ComNasInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.ComNasInc3Column), dtIVA_001.ComNasInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.ComNasInc3Column), value, dtIVA_001.ComNasInc3Column.ColumnName)

			End Set
		End Property

		Public Property ProNasInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.ProNasInc3Column), dtIVA_001.ProNasInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.ProNasInc3Column), value, dtIVA_001.ProNasInc3Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' This is the only accessor in this class typed as Short. Its getter uses GetFieldShort
		''' instead of GetFieldString.
		''' </summary>
		Public Property TipoSoggInc3() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtIVA_001.TipoSoggInc3Column), dtIVA_001.TipoSoggInc3Column.ColumnName)
			End Get
			Set(value As Short)

				' This test is a substring search on the whole list text, not a split into
				' entries. It still limits the values to 0 to 4. 3 gives "3", which is found, so
				' it passes. 5 is not found. 10 gives "10", which cannot match because the list
				' never has two digits side by side. -1 gives "-1", which is rejected. Since Short
				' is a value type, there is no Nothing case here, unlike SessoInc3.
				If Not "0|1|2|3|4".Contains(value.ToString()) Then
					' The rejection shows a modal message box and then the setter returns. No
					' exception is raised, and this setter does not write to the column.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc3 della tabella IVA_001", value.ToString()))
				Else
					' Only values 0 to 4 reach SetField, passed as the Short the caller supplied.
					Me.SetField(Me(Me.dtIVA_001.TipoSoggInc3Column), value, dtIVA_001.TipoSoggInc3Column.ColumnName)
				End If

			End Set
		End Property

		Public Property CodComResInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CodComResInc3Column), dtIVA_001.CodComResInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CodComResInc3Column), value, dtIVA_001.CodComResInc3Column.ColumnName)

			End Set
		End Property

		Public Property ComResInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.ComResInc3Column), dtIVA_001.ComResInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.ComResInc3Column), value, dtIVA_001.ComResInc3Column.ColumnName)

			End Set
		End Property

		Public Property ProResInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.ProResInc3Column), dtIVA_001.ProResInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.ProResInc3Column), value, dtIVA_001.ProResInc3Column.ColumnName)

			End Set
		End Property

		Public Property IndResInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.IndResInc3Column), dtIVA_001.IndResInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.IndResInc3Column), value, dtIVA_001.IndResInc3Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' Kept as a string column, so any leading zeros the caller includes are handed to SetField
		''' unchanged.
		''' </summary>
		Public Property CapResInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CapResInc3Column), dtIVA_001.CapResInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CapResInc3Column), value, dtIVA_001.CapResInc3Column.ColumnName)

			End Set
		End Property

		Public Property TelefonoInc3() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.TelefonoInc3Column), dtIVA_001.TelefonoInc3Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.TelefonoInc3Column), value, dtIVA_001.TelefonoInc3Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' The accessors for the fourth person use the same read and write pattern as those for
		''' the third, and none of them checks bridator value.
		''' </summary>
		Public Property CodAnaInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CodAnaInc4Column), dtIVA_001.CodAnaInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CodAnaInc4Column), value, dtIVA_001.CodAnaInc4Column.ColumnName)

			End Set
		End Property

		Public Property DatVarCarInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarCarInc4Column), dtIVA_001.DatVarCarInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.DatVarCarInc4Column), value, dtIVA_001.DatVarCarInc4Column.ColumnName)

			End Set
		End Property

		Public Property OraVarCarInc4() As String
			Get
				' DatVarCarInc4 and OraVarCarInc4 are separate columns. A caller updating both
				' makes two independent SetField calls, one through each property.
				Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarCarInc4Column), dtIVA_001.OraVarCarInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.OraVarCarInc4Column), value, dtIVA_001.OraVarCarInc4Column.ColumnName)

			End Set
		End Property

		Public Property DatVarAnaInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.DatVarAnaInc4Column), dtIVA_001.DatVarAnaInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.DatVarAnaInc4Column), value, dtIVA_001.DatVarAnaInc4Column.ColumnName)

			End Set
		End Property

		Public Property OraVarAnaInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.OraVarAnaInc4Column), dtIVA_001.OraVarAnaInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.OraVarAnaInc4Column), value, dtIVA_001.OraVarAnaInc4Column.ColumnName)

			End Set
		End Property

		Public Property CodFisInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CodFisInc4Column), dtIVA_001.CodFisInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CodFisInc4Column), value, dtIVA_001.CodFisInc4Column.ColumnName)

			End Set
		End Property

		''' <summary>
		''' CognomeInc4 and NomeInc4 write to different columns. Setting one leaves the other as it
		''' was.
		''' </summary>
		Public Property CognomeInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.CognomeInc4Column), dtIVA_001.CognomeInc4Column.ColumnName)
			End Get
			Set(value As String)

				Me.SetField(Me(Me.dtIVA_001.CognomeInc4Column), value, dtIVA_001.CognomeInc4Column.ColumnName)

			End Set
		End Property

		Public Property NomeInc4() As String
			Get
				Return Me.GetFieldString(Me(Me.dtIVA_001.NomeInc4Column), dtIVA_001.NomeInc4Column.ColumnName)
			End Get
			Set(value As String)

				' This setter uses the same column in the indexer and in the name argument, like
				' every accessor in this class.
				Me.SetField(Me(Me.dtIVA_001.NomeInc4Column), value, dtIVA_001.NomeInc4Column.ColumnName)

			End Set
		End Property

	End Class

End Class
