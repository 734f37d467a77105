' Exposes columns of a BIL_008 table row as typed Long properties built on the base-row helpers
' GetFieldlong and SetField. Each accessor resolves its column object through dtBIL_008, indexes
' this row with it to get the raw cell, and passes that cell together with the column's name to
' the helper. Because every getter and setter dereferences dtBIL_008, it must be set before any
' accessor runs. Most columns get two forms: a read-write property whose getter fixes the Boolean
' argument at False, and a read-only overload that forwards a caller-chosen bolNegative.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Persistenza.dsTraBIL_Dichiarazione

Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _BIL_008Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' This overload is ReadOnly, so ImpSost_P(True) can be read but never assigned. The flag
		''' goes to GetFieldlong unchanged, and any sign handling is decided there, not here.
		''' </summary>
		Public ReadOnly Property ImpSost_P(ByVal bolNegative As Boolean) As Long
			Get
				' Me(...) indexes this row with the column object to fetch the raw cell. The
				' ColumnName of that same column is passed alongside it, so the helper receives
				' both the value and the name that identifies it.
				Return GetFieldlong(Me(Me.dtBIL_008.ImpSost_PColumn), Me.dtBIL_008.ImpSost_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The getter hard-codes False, so ImpSost_C and ImpSost_C(False) reach GetFieldlong with
		''' identical arguments and return the same value. Only ImpSost_C(True) can differ.
		''' </summary>
		Public Property ImpSost_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpSost_CColumn), Me.dtBIL_008.ImpSost_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				' SetField takes the cell first, then the new value, then the column name, whereas
				' GetFieldlong takes the name before the flag. Keep each helper's order when
				' copying this pattern to a new column.
				SetField(Me(Me.dtBIL_008.ImpSost_CColumn), Value, Me.dtBIL_008.ImpSost_CColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Visual Basic overloads this property on bridator parameter list. Writing ImpSost_C with
		''' no argument binds to the read-write form above, and passing a Boolean binds to this
		''' read-only form.
		''' </summary>
		Public ReadOnly Property ImpSost_C(ByVal bolNegative As Boolean) As Long
			Get
				' This reads the same column and name as the read-write getter above; the only
				' difference is that bolNegative is passed through instead of the fixed False.
				Return GetFieldlong(Me(Me.dtBIL_008.ImpSost_CColumn), Me.dtBIL_008.ImpSost_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' From here to the end of the class, each column follows the ImpSost_C layout: a
		''' read-write property plus a read-only Boolean overload, both bound to one column object.
		''' </summary>
		Public Property OneriTraspCons_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.OneriTraspCons_PColumn), Me.dtBIL_008.OneriTraspCons_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.OneriTraspCons_PColumn), Value, Me.dtBIL_008.OneriTraspCons_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The value written through the parameterless OneriTraspCons_P setter is what this
		''' overload reads back, because both address OneriTraspCons_PColumn on this row.
		''' </summary>
		Public ReadOnly Property OneriTraspCons_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.OneriTraspCons_PColumn), Me.dtBIL_008.OneriTraspCons_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The _C variant mirrors OneriTraspCons_P but targets OneriTraspCons_CColumn. Each block
		''' repeats the column reference in its getter, setter and overload, so all of them must be
		''' changed together when a block is copied.
		''' </summary>
		Public Property OneriTraspCons_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.OneriTraspCons_CColumn), Me.dtBIL_008.OneriTraspCons_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.OneriTraspCons_CColumn), Value, Me.dtBIL_008.OneriTraspCons_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property OneriTraspCons_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.OneriTraspCons_CColumn), Me.dtBIL_008.OneriTraspCons_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Both the getter and the setter must name ProvTraspCons_PColumn, or reads and writes
		''' would land on different cells of the row.
		''' </summary>
		Public Property ProvTraspCons_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ProvTraspCons_PColumn), Me.dtBIL_008.ProvTraspCons_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ProvTraspCons_PColumn), Value, Me.dtBIL_008.ProvTraspCons_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' An assignment such as ProvTraspCons_P(True) = 5 does not compile because this overload
		''' is ReadOnly. Writes must go through the parameterless form, whose SetField call carries
		''' no flag.
		''' </summary>
		Public ReadOnly Property ProvTraspCons_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ProvTraspCons_PColumn), Me.dtBIL_008.ProvTraspCons_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property ProvTraspCons_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ProvTraspCons_CColumn), Me.dtBIL_008.ProvTraspCons_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ProvTraspCons_CColumn), Value, Me.dtBIL_008.ProvTraspCons_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ProvTraspCons_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ProvTraspCons_CColumn), Me.dtBIL_008.ProvTraspCons_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The ImpEsPrec pair follows the same pattern: the getter passes False, and the setter
		''' stores through SetField with the column name.
		''' </summary>
		Public Property ImpEsPrec_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpEsPrec_PColumn), Me.dtBIL_008.ImpEsPrec_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ImpEsPrec_PColumn), Value, Me.dtBIL_008.ImpEsPrec_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Reading ImpEsPrec_P(False) reaches GetFieldlong with the same three arguments as the
		''' parameterless getter above, so the two reads agree.
		''' </summary>
		Public ReadOnly Property ImpEsPrec_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpEsPrec_PColumn), Me.dtBIL_008.ImpEsPrec_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property ImpEsPrec_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpEsPrec_CColumn), Me.dtBIL_008.ImpEsPrec_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ImpEsPrec_CColumn), Value, Me.dtBIL_008.ImpEsPrec_CColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Here the caller decides the flag; passing False makes this equivalent to reading
		''' ImpEsPrec_C with no argument.
		''' </summary>
		Public ReadOnly Property ImpEsPrec_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpEsPrec_CColumn), Me.dtBIL_008.ImpEsPrec_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' These are deferred tax differences. The IRES accessors that follow split them into
		''' the difference itself, bridator accrual, bridator reversal and bridator excess.
		''' </summary>
		Public Property ImpDiffAnt_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_PColumn), Me.dtBIL_008.ImpDiffAnt_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ImpDiffAnt_PColumn), Value, Me.dtBIL_008.ImpDiffAnt_PColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' A read through ImpDiffAnt_P(bolNegative) sees whatever the parameterless setter stored
		''' last, since both use ImpDiffAnt_PColumn on this row.
		''' </summary>
		Public ReadOnly Property ImpDiffAnt_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_PColumn), Me.dtBIL_008.ImpDiffAnt_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property ImpDiffAnt_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_CColumn), Me.dtBIL_008.ImpDiffAnt_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.ImpDiffAnt_CColumn), Value, Me.dtBIL_008.ImpDiffAnt_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpDiffAnt_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.ImpDiffAnt_CColumn), Me.dtBIL_008.ImpDiffAnt_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The DiffAntIRES pair keeps the read-write-plus-read-only layout, so callers choose
		''' between a fixed False and an explicit flag.
		''' </summary>
		Public Property DiffAntIRES_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.DiffAntIRES_PColumn), Me.dtBIL_008.DiffAntIRES_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.DiffAntIRES_PColumn), Value, Me.dtBIL_008.DiffAntIRES_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DiffAntIRES_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.DiffAntIRES_PColumn), Me.dtBIL_008.DiffAntIRES_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property DiffAntIRES_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.DiffAntIRES_CColumn), Me.dtBIL_008.DiffAntIRES_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.DiffAntIRES_CColumn), Value, Me.dtBIL_008.DiffAntIRES_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property DiffAntIRES_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.DiffAntIRES_CColumn), Me.dtBIL_008.DiffAntIRES_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' AccDiffIRES_P reads and writes AccDiffIRES_PColumn; its _C twin below uses a separate
		''' column, so setting one never changes the other.
		''' </summary>
		Public Property AccDiffIRES_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.AccDiffIRES_PColumn), Me.dtBIL_008.AccDiffIRES_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.AccDiffIRES_PColumn), Value, Me.dtBIL_008.AccDiffIRES_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property AccDiffIRES_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.AccDiffIRES_PColumn), Me.dtBIL_008.AccDiffIRES_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property AccDiffIRES_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.AccDiffIRES_CColumn), Me.dtBIL_008.AccDiffIRES_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.AccDiffIRES_CColumn), Value, Me.dtBIL_008.AccDiffIRES_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property AccDiffIRES_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.AccDiffIRES_CColumn), Me.dtBIL_008.AccDiffIRES_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' RivDiffIRES accessors follow the same shape. The getter's False and the overload's
		''' bolNegative are the only difference between the two reads of one column.
		''' </summary>
		Public Property RivDiffIRES_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.RivDiffIRES_PColumn), Me.dtBIL_008.RivDiffIRES_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.RivDiffIRES_PColumn), Value, Me.dtBIL_008.RivDiffIRES_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RivDiffIRES_P(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.RivDiffIRES_PColumn), Me.dtBIL_008.RivDiffIRES_PColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property RivDiffIRES_C() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.RivDiffIRES_CColumn), Me.dtBIL_008.RivDiffIRES_CColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.RivDiffIRES_CColumn), Value, Me.dtBIL_008.RivDiffIRES_CColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RivDiffIRES_C(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.RivDiffIRES_CColumn), Me.dtBIL_008.RivDiffIRES_CColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' EccDiffIRES_P is the last column wired in this row class, and it uses the same two-form
		''' layout as the others.
		''' </summary>
		Public Property EccDiffIRES_P() As Long
			Get
				Return GetFieldlong(Me(Me.dtBIL_008.EccDiffIRES_PColumn), Me.dtBIL_008.EccDiffIRES_PColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(Me.dtBIL_008.EccDiffIRES_PColumn), Value, Me.dtBIL_008.EccDiffIRES_PColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property EccDiffIRES_P(ByVal bolNegative As Boolean) As Long
			Get
				' As in every accessor of this class, the flag is the only input that can make
				' this overload return something different from EccDiffIRES_P read without
				' arguments.
				Return GetFieldlong(Me(Me.dtBIL_008.EccDiffIRES_PColumn), Me.dtBIL_008.EccDiffIRES_PColumn.ColumnName, bolNegative)
			End Get
		End Property

	End Class

End Class
