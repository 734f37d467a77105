' Typed accessors for one data row: the nested row class exposes one property per column of
' dt760_358. Each getter takes the raw cell through Me(column) and hands it, with the column's
' name, to the DataRowBase helpers GetFieldString or GetFieldlong. Each setter sends the new value
' through SetField. String columns get one read-write property, while Int64 columns get a
' read-write property plus a read-only overload taking bolNegative, and the plain getter passes
' False in that slot. No property reads or writes another column, so totals and differences hold
' whatever was last written. Option Strict Off lets these calls compile with implicit narrowing
' and late binding.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_358
    Inherits DataSetBase
	
    Partial Public Class _760_358Row
        Inherits DataRowBase
        
		
		''' <summary>
		''' Read-only overload whose only input beyond the cell is bolNegative, forwarded as the
		''' third argument to GetFieldlong. The parameterless getters in this class pass False in
		''' the same slot, so calling this with False matches them. What the flag does to the number
		''' is decided in the base class.
		''' </summary>
		Public ReadOnly Property G22_VarDimVal45(ByVal bolNegative As Boolean) As Int64
			Get
				' Me(column) looks up the DataRow cell by bridator DataColumn object. The column name
				' is passed separately to the base helper alongside the cell value.
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal45Column), dt760_358.G22_VarDimVal45Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G22_VarDimCod46() As String
			Get
				' The getter only forwards. Turning the raw cell, which may be DBNull for an unset
				' column, into a String is left to GetFieldString, so changing null handling means
				' changing the base helper.
				Return GetFieldString(Me(dt760_358.G22_VarDimCod46Column), dt760_358.G22_VarDimCod46Column.ColumnName)
			End Get
			Set
				' Writes go through SetField rather than assigning Me(column) directly, so
				' whatever the base helper does on write applies the same way to every column. The
				' cell's current value is passed in alongside the new one.
				SetField(Me(dt760_358.G22_VarDimCod46Column), value, dt760_358.G22_VarDimCod46Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Read-write Int64 accessor whose getter is the overload below called with False.
		''' row.G22_VarDimVal46 and row.G22_VarDimVal46(False) make the same GetFieldlong call and
		''' return the same number.
		''' </summary>
		Public Property G22_VarDimVal46() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal46Column), dt760_358.G22_VarDimVal46Column.ColumnName, False)
			End Get
			Set
				' No setter takes bolNegative, and value is handed to SetField unchanged, so any
				' sign handling GetFieldlong applies on read is not reversed on write.
				SetField(Me(dt760_358.G22_VarDimVal46Column), value, dt760_358.G22_VarDimVal46Column.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Visual Basic picks this overload by its argument list, so callers must pass the flag
		''' explicitly to reach it. Being ReadOnly, it cannot be assigned to.
		''' </summary>
		Public ReadOnly Property G22_VarDimVal46(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal46Column), dt760_358.G22_VarDimVal46Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Code and value live in separate columns: the code is a String read through
		''' GetFieldString, and its value an Int64 read through GetFieldlong. Nothing here checks
		''' that a value has a matching code.
		''' </summary>
		Public Property G22_VarDimCod47() As String
			Get
				Return GetFieldString(Me(dt760_358.G22_VarDimCod47Column), dt760_358.G22_VarDimCod47Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_358.G22_VarDimCod47Column), value, dt760_358.G22_VarDimCod47Column.ColumnName)
			End Set
		End Property
		
		
		Public Property G22_VarDimVal47() As Int64
			Get
				' Same False-default pattern as the code 46 value; only the column object differs.
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal47Column), dt760_358.G22_VarDimVal47Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G22_VarDimVal47Column), value, dt760_358.G22_VarDimVal47Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G22_VarDimVal47(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal47Column), dt760_358.G22_VarDimVal47Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Code 99 and bridator value follow the same code/value pairing as codes 46 and 47. Setting one
		''' does not touch the other.
		''' </summary>
		Public Property G22_VarDimCod99() As String
			Get
				Return GetFieldString(Me(dt760_358.G22_VarDimCod99Column), dt760_358.G22_VarDimCod99Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_358.G22_VarDimCod99Column), value, dt760_358.G22_VarDimCod99Column.ColumnName)
			End Set
		End Property
		
		
		Public Property G22_VarDimVal99() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal99Column), dt760_358.G22_VarDimVal99Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G22_VarDimVal99Column), value, dt760_358.G22_VarDimVal99Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G22_VarDimVal99(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal99Column), dt760_358.G22_VarDimVal99Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' This total is stored in bridator own column, not computed from the G22 values. Changing a
		''' VarDimVal column leaves it unchanged until a caller writes it again.
		''' </summary>
		Public Property G22_TotAltriCompNeg() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_TotAltriCompNegColumn), dt760_358.G22_TotAltriCompNegColumn.ColumnName, False)
			End Get
			Set
				' The setter writes the column only. Keeping the total consistent with bridator
				' components is the caller's job.
				SetField(Me(dt760_358.G22_TotAltriCompNegColumn), value, dt760_358.G22_TotAltriCompNegColumn.ColumnName)
			End Set
		End Property
		
		
		''' <summary>
		''' Reads the same stored total as the plain property. Passing True does not recompute it
		''' from the G22 columns; it only changes the flag given to GetFieldlong.
		''' </summary>
		Public ReadOnly Property G22_TotAltriCompNeg(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G22_TotAltriCompNegColumn), dt760_358.G22_TotAltriCompNegColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The G23 columns follow the same two-accessor shape, and each reads and writes only its
		''' own column.
		''' </summary>
		Public Property G23_BonusCap() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_BonusCapColumn), dt760_358.G23_BonusCapColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_BonusCapColumn), value, dt760_358.G23_BonusCapColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_BonusCap(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_BonusCapColumn), dt760_358.G23_BonusCapColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G23_PatentBox_c2() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_PatentBox_c2Column), dt760_358.G23_PatentBox_c2Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_PatentBox_c2Column), value, dt760_358.G23_PatentBox_c2Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_PatentBox_c2(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_PatentBox_c2Column), dt760_358.G23_PatentBox_c2Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G23_Documentazionec3() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_Documentazionec3Column), dt760_358.G23_Documentazionec3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_Documentazionec3Column), value, dt760_358.G23_Documentazionec3Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_Documentazionec3(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_Documentazionec3Column), dt760_358.G23_Documentazionec3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G23_EsenteImpSocC3() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_EsenteImpSocC3Column), dt760_358.G23_EsenteImpSocC3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_EsenteImpSocC3Column), value, dt760_358.G23_EsenteImpSocC3Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_EsenteImpSocC3(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_EsenteImpSocC3Column), dt760_358.G23_EsenteImpSocC3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G23_EsenteImpSocC4() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_EsenteImpSocC4Column), dt760_358.G23_EsenteImpSocC4Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_EsenteImpSocC4Column), value, dt760_358.G23_EsenteImpSocC4Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_EsenteImpSocC4(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_EsenteImpSocC4Column), dt760_358.G23_EsenteImpSocC4Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The getter reads only G23_ReddDetTOTColumn, and no other property's setter updates it,
		''' so after changing another column a caller must write this one too.
		''' </summary>
		Public Property G23_ReddDetTOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_ReddDetTOTColumn), dt760_358.G23_ReddDetTOTColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G23_ReddDetTOTColumn), value, dt760_358.G23_ReddDetTOTColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G23_ReddDetTOT(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G23_ReddDetTOTColumn), dt760_358.G23_ReddDetTOTColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Likewise a stored column: writing G22_TotAltriCompNeg does not change it.
		''' </summary>
		Public Property G24_TotCompNeg() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G24_TotCompNegColumn), dt760_358.G24_TotCompNegColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G24_TotCompNegColumn), value, dt760_358.G24_TotCompNegColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G24_TotCompNeg(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G24_TotCompNegColumn), dt760_358.G24_TotCompNegColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Returns the stored cell, not a subtraction computed here. It holds whatever was last
		''' written, even if other columns have changed since.
		''' </summary>
		Public Property G25_Differenza() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G25_DifferenzaColumn), dt760_358.G25_DifferenzaColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G25_DifferenzaColumn), value, dt760_358.G25_DifferenzaColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G25_Differenza(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G25_DifferenzaColumn), dt760_358.G25_DifferenzaColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property G26_ReddPart_c3() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G26_ReddPart_c3Column), dt760_358.G26_ReddPart_c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G26_ReddPart_c3Column), value, dt760_358.G26_ReddPart_c3Column.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G26_ReddPart_c3(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G26_ReddPart_c3Column), dt760_358.G26_ReddPart_c3Column.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' The total is not derived from G26_ReddPart_c3. Both are independent columns, and each
		''' must be set on bridator own.
		''' </summary>
		Public Property G26_ReddPart_TOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G26_ReddPart_TOTColumn), dt760_358.G26_ReddPart_TOTColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G26_ReddPart_TOTColumn), value, dt760_358.G26_ReddPart_TOTColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G26_ReddPart_TOT(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G26_ReddPart_TOTColumn), dt760_358.G26_ReddPart_TOTColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' A separate cell from G26_ReddPart_TOT and the G26 columns; setting any of them leaves
		''' this one as it is.
		''' </summary>
		Public Property G27_PerdPart_TOT() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G27_PerdPart_TOTColumn), dt760_358.G27_PerdPart_TOTColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G27_PerdPart_TOTColumn), value, dt760_358.G27_PerdPart_TOTColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G27_PerdPart_TOT(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G27_PerdPart_TOTColumn), dt760_358.G27_PerdPart_TOTColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		''' <summary>
		''' Last accessor pair. Like the rest, its plain getter equals the overload with False, and
		''' its setter writes only G28_PerditeNoCompColumn.
		''' </summary>
		Public Property G28_PerditeNoComp() As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G28_PerditeNoCompColumn), dt760_358.G28_PerditeNoCompColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(dt760_358.G28_PerditeNoCompColumn), value, dt760_358.G28_PerditeNoCompColumn.ColumnName)
			End Set
		End Property
		
		
		Public ReadOnly Property G28_PerditeNoComp(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_358.G28_PerditeNoCompColumn), dt760_358.G28_PerditeNoCompColumn.ColumnName, bolNegative)
			End Get
		End Property
		
    End Class
    
End Class
