' Exposes the columns of table 760_005 as typed properties on its row class, one column per
' property name. Each Long column comes as a pair. A parameterless read/write property reads
' through GetFieldlong with False and writes through SetField. A read-only overload passes a
' caller-supplied bolNegative to that same GetFieldlong call. Both locate the cell through the
' row's dt760_005 reference, handing over the cell value and the column name, and keep no state of
' their own, so every value lives in the underlying row. Calc_ZFU is a Short column and the only
' accessor here that checks a value before writing it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.DBUtils.SQLUtils
Imports Bridator.lannodor.Base.Serv_Web
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Schema
Imports System.Xml.Serialization

Partial Public Class ds760_Obbligatori
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_005Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' S493Totale exposes only the flag-taking read. Whatever bolNegative changes is decided
		''' inside GetFieldlong, because this getter only forwards it together with the cell
		''' Me(column) and the column name.
		''' </summary>
		Public Overloads ReadOnly Property S493Totale(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S493TotaleColumn), Me.dt760_005.S493TotaleColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The getter is the same call as the overload below with bolNegative fixed to False, so
		''' S493Reddito and S493Reddito(False) always return the same value. The setter passes the
		''' value, the cell and the column name to SetField without any range check, so any Long
		''' reaches it.
		''' </summary>
		Public Overloads Property S493Reddito() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S493RedditoColumn), Me.dt760_005.S493RedditoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S493RedditoColumn), Value, Me.dt760_005.S493RedditoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This overload differs from the property above only by its parameter list and has no
		''' setter, so a caller that wants to write must use the parameterless form.
		''' </summary>
		Public Overloads ReadOnly Property S493Reddito(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S493RedditoColumn), Me.dt760_005.S493RedditoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The S291 group (PerPrec3, PerPrec2, PerPrec, Periodo) follows the same pair pattern.
		''' Each column is read and written on bridator own, and no accessor here derives one value
		''' from another.
		''' </summary>
		Public Overloads Property S291PerPrec3() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec3Column), Me.dt760_005.S291PerPrec3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S291PerPrec3Column), Value, Me.dt760_005.S291PerPrec3Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' As in every pair in this row, the flag form reads the same S291PerPrec3Column as the
		''' read/write form. Only the third argument to GetFieldlong changes between them.
		''' </summary>
		Public Overloads ReadOnly Property S291PerPrec3(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec3Column), Me.dt760_005.S291PerPrec3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S291PerPrec2() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec2Column), Me.dt760_005.S291PerPrec2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S291PerPrec2Column), Value, Me.dt760_005.S291PerPrec2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S291PerPrec2(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec2Column), Me.dt760_005.S291PerPrec2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S291PerPrec() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrecColumn), Me.dt760_005.S291PerPrecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S291PerPrecColumn), Value, Me.dt760_005.S291PerPrecColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S291PerPrec(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrecColumn), Me.dt760_005.S291PerPrecColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S291Periodo() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PeriodoColumn), Me.dt760_005.S291PeriodoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S291PeriodoColumn), Value, Me.dt760_005.S291PeriodoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Periodo closes the S291 group. The getter and setter each name S291PeriodoColumn twice,
		''' once to fetch the cell and once for its name, and both references must stay on the same
		''' column.
		''' </summary>
		Public Overloads ReadOnly Property S291Periodo(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S291PeriodoColumn), Me.dt760_005.S291PeriodoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The S293 group repeats the S291 layout column for column. A column added to one
		''' group has to be added to bridator table and to each accessor pair in the same way.
		''' </summary>
		Public Overloads Property S293PerPrec3() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec3Column), Me.dt760_005.S293PerPrec3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S293PerPrec3Column), Value, Me.dt760_005.S293PerPrec3Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S293PerPrec3(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec3Column), Me.dt760_005.S293PerPrec3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S293PerPrec2() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec2Column), Me.dt760_005.S293PerPrec2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S293PerPrec2Column), Value, Me.dt760_005.S293PerPrec2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S293PerPrec2(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec2Column), Me.dt760_005.S293PerPrec2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S293PerPrec() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrecColumn), Me.dt760_005.S293PerPrecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S293PerPrecColumn), Value, Me.dt760_005.S293PerPrecColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S293PerPrec(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrecColumn), Me.dt760_005.S293PerPrecColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S293Periodo() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PeriodoColumn), Me.dt760_005.S293PeriodoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S293PeriodoColumn), Value, Me.dt760_005.S293PeriodoColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S293Periodo(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S293PeriodoColumn), Me.dt760_005.S293PeriodoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The S295 group is a third copy of the PerPrec3, PerPrec2, PerPrec, Periodo layout. When
		''' an accessor is copied over from S291 or S293, every column reference in the getter, the
		''' setter and the flag overload has to be renamed. Otherwise it compiles but reads or
		''' writes the other group's column.
		''' </summary>
		Public Overloads Property S295PerPrec3() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec3Column), Me.dt760_005.S295PerPrec3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S295PerPrec3Column), Value, Me.dt760_005.S295PerPrec3Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S295PerPrec3(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec3Column), Me.dt760_005.S295PerPrec3Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S295PerPrec2() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec2Column), Me.dt760_005.S295PerPrec2Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S295PerPrec2Column), Value, Me.dt760_005.S295PerPrec2Column.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S295PerPrec2(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec2Column), Me.dt760_005.S295PerPrec2Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S295PerPrec() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrecColumn), Me.dt760_005.S295PerPrecColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S295PerPrecColumn), Value, Me.dt760_005.S295PerPrecColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S295PerPrec(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrecColumn), Me.dt760_005.S295PerPrecColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property S295Periodo() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PeriodoColumn), Me.dt760_005.S295PeriodoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.S295PeriodoColumn), Value, Me.dt760_005.S295PeriodoColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property S295Periodo(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.S295PeriodoColumn), Me.dt760_005.S295PeriodoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The getter reads through GetFieldShort, which takes no bolNegative argument, so unlike
		''' the Long columns this one has no flag overload.
		''' </summary>
		Public Overloads Property Calc_ZFU() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_005.Calc_ZFUColumn), Me.dt760_005.Calc_ZFUColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' The test is a substring search in the text "0|1". For example, 0 gives "0" and 1
				' gives "1", both found. A value of 2 gives "2", and 10 gives "10", which is not a
				' substring of "0|1". A value of -1 gives "-1", also absent. So only 0 and 1 are
				' accepted.
				If Not "0|1".Contains(Value.ToString()) Then
					' A rejected value only shows a message box. No exception is thrown and
					' the column keeps bridator previous value, so the caller is not told that the
					' assignment was dropped.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_ZFU della tabella 760_005", _
					  Value.ToString()))
				Else
					' Only 0 or 1 ever reach SetField through this property. The getter performs
					' no check, so a value placed in the column without going through this setter
					' is returned as it is.
					Me.SetField(Me(Me.dt760_005.Calc_ZFUColumn), Value, Me.dt760_005.Calc_ZFUColumn.ColumnName)
				End If
			End Set
		End Property

		''' <summary>
		''' The _Prov and _Acc columns that follow are separate cells with separate accessors, and
		''' nothing in this row computes one from the other.
		''' </summary>
		Public Overloads Property PerdLimOrd_Prov() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_ProvColumn), Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.PerdLimOrd_ProvColumn), Value, Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property PerdLimOrd_Prov(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_ProvColumn), Me.dt760_005.PerdLimOrd_ProvColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property PerdLimOrd_Acc() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_AccColumn), Me.dt760_005.PerdLimOrd_AccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.PerdLimOrd_AccColumn), Value, Me.dt760_005.PerdLimOrd_AccColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property PerdLimOrd_Acc(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_AccColumn), Me.dt760_005.PerdLimOrd_AccColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' PerdPiena_Prov and PerdPiena_c3 repeat the same read/write and flag-overload pair as the
		''' columns above, each bound to its own column.
		''' </summary>
		Public Overloads Property PerdPiena_Prov() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_ProvColumn), Me.dt760_005.PerdPiena_ProvColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.PerdPiena_ProvColumn), Value, Me.dt760_005.PerdPiena_ProvColumn.ColumnName)
			End Set
		End Property

		Public Overloads ReadOnly Property PerdPiena_Prov(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_ProvColumn), Me.dt760_005.PerdPiena_ProvColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Overloads Property PerdPiena_c3() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3Column), Me.dt760_005.PerdPiena_c3Column.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt760_005.PerdPiena_c3Column), Value, Me.dt760_005.PerdPiena_c3Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This is the last accessor of the row class in this part. Like the other flag overloads
		''' it is read-only, so PerdPiena_c3 is written only through the parameterless property.
		''' </summary>
		Public Overloads ReadOnly Property PerdPiena_c3(bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3Column), Me.dt760_005.PerdPiena_c3Column.ColumnName, bolNegative)
			End Get
		End Property
	End Class
End Class
