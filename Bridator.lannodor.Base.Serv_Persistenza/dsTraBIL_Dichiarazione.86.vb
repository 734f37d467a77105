' Exposes columns of the dtBIL_006 table as typed properties on each _BIL_006Row. Reads go through
' the base class's GetFieldlong or GetFieldString, and writes go through SetField. Every access
' first fetches this row's value with the DataRow indexer Me(column), then passes that value
' together with the column's name to the base helper. Each Long column comes as a pair: a
' read/write property that passes False as the third argument of GetFieldlong, and a read-only
' overload that forwards the caller's bolNegative instead. String columns have only the read/write
' form.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Partial Public Class _BIL_006Row
		Inherits DataRowBase
		
		''' <summary>
		''' The parameterless read/write form of a Long column always calls GetFieldlong with False,
		''' so it reads the same as calling the read-only overload below with bolNegative set to
		''' False.
		''' </summary>
		Public Overloads Property RiepAltreIIAIII() As Long
			Get
				' Me(column) reads this row's current value through the column object. ColumnName
				' is passed separately, so the helper receives both the raw value and the name of
				' the field it came from.
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIIIColumn), Me.dtBIL_006.RiepAltreIIAIIIColumn.ColumnName, False)
			End Get
			Set
				' Writes go through SetField rather than assigning Me(column) directly, so
				' whatever SetField does runs on every write made through these properties.
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreIIAIIIColumn), value, Me.dtBIL_006.RiepAltreIIAIIIColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' VB tells the two RiepAltreIIAIII members apart by their parameter lists, so
		''' RiepAltreIIAIII and RiepAltreIIAIII(True) bind to different members. Because one member
		''' carries Overloads, the other must carry it too.
		''' </summary>
		Public Overloads ReadOnly Property RiepAltreIIAIII(ByVal bolNegative As Boolean) As Long
			Get
				' The only difference from the parameterless getter is the third argument. Here
				' bolNegative comes from the caller instead of being fixed to False.
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIIIColumn), Me.dtBIL_006.RiepAltreIIAIIIColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pairing as RiepAltreIIAIII, bound to RiepAltreIIIAIIIColumn instead; a change to
		''' one pair's pattern has to be repeated on every pair.
		''' </summary>
		Public Overloads Property RiepAltreIIIAIII() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIIIColumn), Me.dtBIL_006.RiepAltreIIIAIIIColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreIIIAIIIColumn), value, Me.dtBIL_006.RiepAltreIIIAIIIColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Read-only overload, so RiepAltreIIIAIII can be set only through the parameterless form.
		''' </summary>
		Public Overloads ReadOnly Property RiepAltreIIIAIII(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIIIColumn), Me.dtBIL_006.RiepAltreIIIAIIIColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' String columns read through GetFieldString, which takes no sign flag, so these
		''' properties need no Overloads and have no second form.
		''' </summary>
		Public Property OrigineAIV() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dtBIL_006.OrigineAIVColumn), Me.dtBIL_006.OrigineAIVColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.OrigineAIVColumn), value, Me.dtBIL_006.OrigineAIVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Like OrigineAIV, the value is read and written as a String with no conversion in this
		''' class.
		''' </summary>
		Public Property PossibAIV() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dtBIL_006.PossibAIVColumn), Me.dtBIL_006.PossibAIVColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.PossibAIVColumn), value, Me.dtBIL_006.PossibAIVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' QuotaAIV starts the Long pairs for the AIV group of columns.
		''' </summary>
		Public Overloads Property QuotaAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.QuotaAIVColumn), Me.dtBIL_006.QuotaAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.QuotaAIVColumn), value, Me.dtBIL_006.QuotaAIVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Forwards bolNegative unchanged to GetFieldlong for QuotaAIVColumn.
		''' </summary>
		Public Overloads ReadOnly Property QuotaAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.QuotaAIVColumn), Me.dtBIL_006.QuotaAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' RiepCopPerdAIV and the I, II and III variants that follow each bind to their own column.
		''' Copying one pair to make another means renaming the column reference in all four helper
		''' calls.
		''' </summary>
		Public Overloads Property RiepCopPerdAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIVColumn), Me.dtBIL_006.RiepCopPerdAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdAIVColumn), value, Me.dtBIL_006.RiepCopPerdAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepCopPerdAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIVColumn), Me.dtBIL_006.RiepCopPerdAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The getter and setter must name the same column. A mismatch would read one field and
		''' write another without any error here.
		''' </summary>
		Public Overloads Property RiepCopPerdIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIVColumn), Me.dtBIL_006.RiepCopPerdIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdIAIVColumn), value, Me.dtBIL_006.RiepCopPerdIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepCopPerdIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIVColumn), Me.dtBIL_006.RiepCopPerdIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same read/write plus read-only pairing, bound to RiepCopPerdIIAIVColumn.
		''' </summary>
		Public Overloads Property RiepCopPerdIIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIVColumn), Me.dtBIL_006.RiepCopPerdIIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdIIAIVColumn), value, Me.dtBIL_006.RiepCopPerdIIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepCopPerdIIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIVColumn), Me.dtBIL_006.RiepCopPerdIIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pattern for RiepCopPerdIIIAIVColumn.
		''' </summary>
		Public Overloads Property RiepCopPerdIIIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIVColumn), Me.dtBIL_006.RiepCopPerdIIIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAIVColumn), value, Me.dtBIL_006.RiepCopPerdIIIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepCopPerdIIIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIVColumn), Me.dtBIL_006.RiepCopPerdIIIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' RiepAltreAIV and its I, II and III variants repeat the RiepCopPerd layout for the
		''' RiepAltre columns of the AIV group.
		''' </summary>
		Public Overloads Property RiepAltreAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIVColumn), Me.dtBIL_006.RiepAltreAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreAIVColumn), value, Me.dtBIL_006.RiepAltreAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepAltreAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIVColumn), Me.dtBIL_006.RiepAltreAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The getter passes False; callers that need the flag use the overload below.
		''' </summary>
		Public Overloads Property RiepAltreIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIVColumn), Me.dtBIL_006.RiepAltreIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreIAIVColumn), value, Me.dtBIL_006.RiepAltreIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepAltreIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIVColumn), Me.dtBIL_006.RiepAltreIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pairing, bound to RiepAltreIIAIVColumn.
		''' </summary>
		Public Overloads Property RiepAltreIIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIVColumn), Me.dtBIL_006.RiepAltreIIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreIIAIVColumn), value, Me.dtBIL_006.RiepAltreIIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepAltreIIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIVColumn), Me.dtBIL_006.RiepAltreIIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pairing, bound to RiepAltreIIIAIVColumn.
		''' </summary>
		Public Overloads Property RiepAltreIIIAIV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIVColumn), Me.dtBIL_006.RiepAltreIIIAIVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepAltreIIIAIVColumn), value, Me.dtBIL_006.RiepAltreIIIAIVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepAltreIIIAIV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIVColumn), Me.dtBIL_006.RiepAltreIIIAIVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' OrigineAV begins the AV group, which repeats the AIV layout: two String columns first,
		''' then Long pairs.
		''' </summary>
		Public Property OrigineAV() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dtBIL_006.OrigineAVColumn), Me.dtBIL_006.OrigineAVColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.OrigineAVColumn), value, Me.dtBIL_006.OrigineAVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' String read/write with no overload, mirroring PossibAIV.
		''' </summary>
		Public Property PossibAV() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dtBIL_006.PossibAVColumn), Me.dtBIL_006.PossibAVColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.PossibAVColumn), value, Me.dtBIL_006.PossibAVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' GetFieldlong returns Long, so the property type must stay Long for the Return to compile
		''' without relying on conversions.
		''' </summary>
		Public Overloads Property QuotaAV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.QuotaAVColumn), Me.dtBIL_006.QuotaAVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.QuotaAVColumn), value, Me.dtBIL_006.QuotaAVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Read-only overload for QuotaAV.
		''' </summary>
		Public Overloads ReadOnly Property QuotaAV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.QuotaAVColumn), Me.dtBIL_006.QuotaAVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' RiepCopPerdAV and RiepCopPerdIAV are the AV counterparts of the RiepCopPerd AIV pairs.
		''' </summary>
		Public Overloads Property RiepCopPerdAV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVColumn), Me.dtBIL_006.RiepCopPerdAVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdAVColumn), value, Me.dtBIL_006.RiepCopPerdAVColumn.ColumnName)
			End Set
		End Property
		
		Public Overloads ReadOnly Property RiepCopPerdAV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVColumn), Me.dtBIL_006.RiepCopPerdAVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Same pairing, bound to RiepCopPerdIAVColumn.
		''' </summary>
		Public Overloads Property RiepCopPerdIAV() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVColumn), Me.dtBIL_006.RiepCopPerdIAVColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(Me.dtBIL_006.RiepCopPerdIAVColumn), value, Me.dtBIL_006.RiepCopPerdIAVColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Reads only. Writes to RiepCopPerdIAV go through the parameterless property above.
		''' </summary>
		Public Overloads ReadOnly Property RiepCopPerdIAV(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVColumn), Me.dtBIL_006.RiepCopPerdIAVColumn.ColumnName, bolNegative)
			End Get
		End Property
		
	End Class
	
End Class
