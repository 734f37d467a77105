' Gives typed read and write access to the fields of one data row. Code columns are exposed as
' String and amount columns as Long. Each accessor looks up its column on dt760_044 and hands two
' things to a helper inherited from DataRowBase: the row's current cell for that column, through
' the DataRow indexer, and the column's name. Writes go through SetField(Of T). Long columns also
' get a read-only overload that takes a bolNegative flag, which is forwarded to GetFieldlong. The
' row itself is the only state these accessors share, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class ds760_044
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _760_044Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' Read-only overload with no setter, so this member alone can never change the stored
		''' value; the flag is passed unchanged to GetFieldlong.
		''' </summary>
		Public ReadOnly Property VarAumVal02(ByVal bolNegative As Boolean) As Long
			Get
				' The column object and bridator ColumnName come from the same VarAumVal02Column, so
				' renaming or swapping the column changes both arguments together.
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal02Column),dt760_044.VarAumVal02Column.ColumnName, bolNegative)
			ENd Get
		End Property
		''' <summary>
		''' Text column: it has only a plain property, because the bolNegative overloads exist only
		''' for Long columns.
		''' </summary>
		Public Property VarAumCod03() As String
			Get
				' Me(column) gets the cell by DataColumn through the row indexer, and the name is
				' passed alongside it. How an empty or missing cell turns into a String is decided
				' inside GetFieldString, not here.
				Return Me.GetFieldString(Me(dt760_044.VarAumCod03Column),dt760_044.VarAumCod03Column.ColumnName)
			End Get
			Set
				' The explicit type argument String matches the property type. The current cell,
				' the new value and the column name all go to SetField together.
				Me.SetField(of String)(Me(dt760_044.VarAumCod03Column) , value,dt760_044.VarAumCod03Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Reading this plain property gives the same result as AlloggiSociali(False), because both
		''' call GetFieldlong on the same column and differ only in the flag.
		''' </summary>
		Public Property AlloggiSociali() As Long
			Get
				' The literal false is what makes the plain getter match the flagged overload
				' called with False. Changing it here alone would make the two disagree.
				Return Me.GetFieldlong(Me(dt760_044.AlloggiSocialiColumn),dt760_044.AlloggiSocialiColumn.ColumnName, false)
			End Get
			Set
				' Only this plain property can write the column, and both getters read from that
				' same cell.
				Me.SetField(of Long)(Me(dt760_044.AlloggiSocialiColumn) , value,dt760_044.AlloggiSocialiColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Overloaded by parameter list, so a call without arguments resolves to the plain property
		''' and a call with a Boolean resolves to this one.
		''' </summary>
		Public ReadOnly Property AlloggiSociali(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.AlloggiSocialiColumn),dt760_044.AlloggiSocialiColumn.ColumnName, bolNegative)
			ENd Get
		End Property
		''' <summary>
		''' Another text code column, read through GetFieldString and written with SetField(Of
		''' String), following the same pattern as VarAumCod03.
		''' </summary>
		Public Property VarAumCod04() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod04Column),dt760_044.VarAumCod04Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod04Column) , value,dt760_044.VarAumCod04Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The same plain and flagged pairing repeats for VarAumVal04 through VarAumVal16,
		''' UtiliSoggEstero, RedditoDaTrust, RecRetiImprese and PlusvResidenzaEstero. Each flagged
		''' overload must name the same column as bridator plain property.
		''' </summary>
		Public Property VarAumVal04() As Long
			Get
				' Passes false for the same reason as the AlloggiSociali getter, so VarAumVal04
				' and VarAumVal04(False) return the same value.
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal04Column),dt760_044.VarAumVal04Column.ColumnName, false)
			End Get
			Set
				' Of Long matches both the property type and the type that GetFieldlong returns
				' for this column.
				Me.SetField(of Long)(Me(dt760_044.VarAumVal04Column) , value,dt760_044.VarAumVal04Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Uses VarAumVal04Column, the same column as the plain property, so the two overloads can
		''' differ only through the flag.
		''' </summary>
		Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal04Column),dt760_044.VarAumVal04Column.ColumnName, bolNegative)
			ENd Get
		End Property
		''' <summary>
		''' Code properties hand strings through without any conversion of their own, and they take
		''' no flag argument.
		''' </summary>
		Public Property VarAumCod06() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod06Column),dt760_044.VarAumCod06Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod06Column) , value,dt760_044.VarAumCod06Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Plain getter and setter for the VarAumVal06 amount, following the same Long pattern as
		''' VarAumVal04.
		''' </summary>
		Public Property VarAumVal06() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal06Column),dt760_044.VarAumVal06Column.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.VarAumVal06Column) , value,dt760_044.VarAumVal06Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' A caller that passes True gets whatever GetFieldlong returns for the flag on this
		''' column; nothing else changes between the overloads.
		''' </summary>
		Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal06Column),dt760_044.VarAumVal06Column.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod08() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod08Column),dt760_044.VarAumCod08Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod08Column) , value,dt760_044.VarAumCod08Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' UtiliSoggEstero is a Long column without a Cod prefix, yet it uses the same plain and
		''' flagged pair as the VarAumVal columns.
		''' </summary>
		Public Property UtiliSoggEstero() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.UtiliSoggEsteroColumn),dt760_044.UtiliSoggEsteroColumn.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.UtiliSoggEsteroColumn) , value,dt760_044.UtiliSoggEsteroColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Reads the same UtiliSoggEsteroColumn as the plain property, with the caller's flag.
		''' </summary>
		Public ReadOnly Property UtiliSoggEstero(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.UtiliSoggEsteroColumn),dt760_044.UtiliSoggEsteroColumn.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod09() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod09Column),dt760_044.VarAumCod09Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod09Column) , value,dt760_044.VarAumCod09Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' RedditoDaTrust follows the same pattern: the getter passes false and the setter uses
		''' SetField(Of Long).
		''' </summary>
		Public Property RedditoDaTrust() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.RedditoDaTrustColumn),dt760_044.RedditoDaTrustColumn.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.RedditoDaTrustColumn) , value,dt760_044.RedditoDaTrustColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RedditoDaTrust(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.RedditoDaTrustColumn),dt760_044.RedditoDaTrustColumn.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod10() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod10Column),dt760_044.VarAumCod10Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod10Column) , value,dt760_044.VarAumCod10Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' RecRetiImprese: a plain Long read and write on RecRetiImpreseColumn.
		''' </summary>
		Public Property RecRetiImprese() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.RecRetiImpreseColumn),dt760_044.RecRetiImpreseColumn.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.RecRetiImpreseColumn) , value,dt760_044.RecRetiImpreseColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Flagged read for RecRetiImprese. Since it has no setter, writes must use the plain
		''' property above.
		''' </summary>
		Public ReadOnly Property RecRetiImprese(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.RecRetiImpreseColumn),dt760_044.RecRetiImpreseColumn.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod11() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod11Column),dt760_044.VarAumCod11Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod11Column) , value,dt760_044.VarAumCod11Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' PlusvResidenzaEstero is the last named amount column in this row, with the same plain
		''' and flagged pair.
		''' </summary>
		Public Property PlusvResidenzaEstero() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.PlusvResidenzaEsteroColumn),dt760_044.PlusvResidenzaEsteroColumn.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.PlusvResidenzaEsteroColumn) , value,dt760_044.PlusvResidenzaEsteroColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property PlusvResidenzaEstero(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.PlusvResidenzaEsteroColumn),dt760_044.PlusvResidenzaEsteroColumn.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod12() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod12Column),dt760_044.VarAumCod12Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod12Column) , value,dt760_044.VarAumCod12Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' VarAumVal12 follows VarAumCod12 as an amount column of the Long pattern.
		''' </summary>
		Public Property VarAumVal12() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal12Column),dt760_044.VarAumVal12Column.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.VarAumVal12Column) , value,dt760_044.VarAumVal12Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal12Column),dt760_044.VarAumVal12Column.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod13() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod13Column),dt760_044.VarAumCod13Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod13Column) , value,dt760_044.VarAumCod13Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same Long pattern for VarAumVal13; the plain getter passes false to GetFieldlong.
		''' </summary>
		Public Property VarAumVal13() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal13Column),dt760_044.VarAumVal13Column.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.VarAumVal13Column) , value,dt760_044.VarAumVal13Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal13Column),dt760_044.VarAumVal13Column.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod15() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod15Column),dt760_044.VarAumCod15Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod15Column) , value,dt760_044.VarAumCod15Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same Long pattern for VarAumVal15 on VarAumVal15Column.
		''' </summary>
		Public Property VarAumVal15() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal15Column),dt760_044.VarAumVal15Column.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.VarAumVal15Column) , value,dt760_044.VarAumVal15Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal15Column),dt760_044.VarAumVal15Column.ColumnName, bolNegative)
			ENd Get
		End Property
		Public Property VarAumCod16() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod16Column),dt760_044.VarAumCod16Column.ColumnName)
			End Get
			Set
				Me.SetField(of String)(Me(dt760_044.VarAumCod16Column) , value,dt760_044.VarAumCod16Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same Long pattern for VarAumVal16; its flagged overload follows.
		''' </summary>
		Public Property VarAumVal16() As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal16Column),dt760_044.VarAumVal16Column.ColumnName, false)
			End Get
			Set
				Me.SetField(of Long)(Me(dt760_044.VarAumVal16Column) , value,dt760_044.VarAumVal16Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The flagged read for VarAumVal16 is the last amount accessor in this row.
		''' </summary>
		Public ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(dt760_044.VarAumVal16Column),dt760_044.VarAumVal16Column.ColumnName, bolNegative)
			ENd Get
		End Property
		''' <summary>
		''' VarAumCod20 is a text column with no amount property after it in this row, so there is
		''' only the String getter and setter.
		''' </summary>
		Public Property VarAumCod20() As String
			Get
				Return Me.GetFieldString(Me(dt760_044.VarAumCod20Column),dt760_044.VarAumCod20Column.ColumnName)
			End Get
			Set
				' As with the other code columns, the column object and its name both come from
				' VarAumCod20Column, so the cell and the name passed to SetField always match.
				Me.SetField(of String)(Me(dt760_044.VarAumCod20Column) , value,dt760_044.VarAumCod20Column.ColumnName)
			End Set
		End Property
	End Class
	
End Class
