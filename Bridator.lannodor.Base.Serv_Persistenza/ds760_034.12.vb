Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
    Inherits DataSetBase

	Partial Public Class _760_034Row
		Inherits DataRowBase
		
		
		'''<summary>
        '''Represents the property for column I_Q18S_Comp.
        '''</summary>
        Public Property I_Q18S_Comp() As Long
			Get
				' The plain getter always passes False as the last argument, so it never asks for
				' the sign to be reversed. Use the overload that takes bolNegative for that.
				' Me(column) reads the row's current version, so reading a row that is deleted but
				' not yet accepted raises DeletedRowInaccessibleException before the helper runs.
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q18S_CompColumn), Me.dt760_034.I_Q18S_CompColumn.ColumnName, False)
			End Get
			Set
				' The setter passes the column's current value, the new value and the column name
				' to SetField. Because the current value is read first, the deleted-row exception
				' applies to setters as well. SetField serves both the Long and the Decimal
				' properties; only the declared type of value differs between them.
				Me.SetField(Me(Me.dt760_034.I_Q18S_CompColumn), value, Me.dt760_034.I_Q18S_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q18S_Comp.
        '''</summary>
        Public ReadOnly Property I_Q18S_Comp(ByVal bolNegative As Boolean) As Long
			Get
				' This read-only overload shares bridator name with the settable property and differs
				' only by the flag. I_Q18S_Comp(True) asks for the value with bridator sign reversed,
				' for example a stored 150 comes back as -150. I_Q18S_Comp and I_Q18S_Comp(False)
				' make the same GetFieldlong call with False. This pairing repeats for every
				' column except Q23E_Comp.
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q18S_CompColumn), Me.dt760_034.I_Q18S_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q20S_Comp.
        '''</summary>
        Public Property I_Q20S_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q20S_CompColumn), Me.dt760_034.I_Q20S_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q20S_CompColumn), value, Me.dt760_034.I_Q20S_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q20S_Comp.
        '''</summary>
        Public ReadOnly Property I_Q20S_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q20S_CompColumn), Me.dt760_034.I_Q20S_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q23S_Comp.
        '''</summary>
        Public Property I_Q23S_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q23S_CompColumn), Me.dt760_034.I_Q23S_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q23S_CompColumn), value, Me.dt760_034.I_Q23S_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q23S_Comp.
        '''</summary>
        Public ReadOnly Property I_Q23S_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q23S_CompColumn), Me.dt760_034.I_Q23S_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q23CS_Comp.
        '''</summary>
        Public Property I_Q23CS_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q23CS_CompColumn), Me.dt760_034.I_Q23CS_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q23CS_CompColumn), value, Me.dt760_034.I_Q23CS_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q23CS_Comp.
        '''</summary>
        Public ReadOnly Property I_Q23CS_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q23CS_CompColumn), Me.dt760_034.I_Q23CS_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_T_Comp.
        '''</summary>
        Public Property I_T_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_T_CompColumn), Me.dt760_034.I_T_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_T_CompColumn), value, Me.dt760_034.I_T_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_T_Comp.
        '''</summary>
        Public ReadOnly Property I_T_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_T_CompColumn), Me.dt760_034.I_T_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_M1_Comp.
        '''</summary>
        Public Property I_M1_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M1_CompColumn), Me.dt760_034.I_M1_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_M1_CompColumn), value, Me.dt760_034.I_M1_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_M1_Comp.
        '''</summary>
        Public ReadOnly Property I_M1_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M1_CompColumn), Me.dt760_034.I_M1_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_M2_Comp.
        '''</summary>
        Public Property I_M2_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M2_CompColumn), Me.dt760_034.I_M2_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_M2_CompColumn), value, Me.dt760_034.I_M2_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_M2_Comp.
        '''</summary>
        Public ReadOnly Property I_M2_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M2_CompColumn), Me.dt760_034.I_M2_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_M3_Comp.
        '''</summary>
        Public Property I_M3_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M3_CompColumn), Me.dt760_034.I_M3_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_M3_CompColumn), value, Me.dt760_034.I_M3_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_M3_Comp.
        '''</summary>
        Public ReadOnly Property I_M3_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_M3_CompColumn), Me.dt760_034.I_M3_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q3E_Comp.
        '''</summary>
        Public Property I_Q3E_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3E_CompColumn), Me.dt760_034.I_Q3E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q3E_CompColumn), value, Me.dt760_034.I_Q3E_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q3E_Comp.
        '''</summary>
        Public ReadOnly Property I_Q3E_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3E_CompColumn), Me.dt760_034.I_Q3E_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q4E_Comp.
        '''</summary>
        Public Property I_Q4E_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4E_CompColumn), Me.dt760_034.I_Q4E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q4E_CompColumn), value, Me.dt760_034.I_Q4E_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q4E_Comp.
        '''</summary>
        Public ReadOnly Property I_Q4E_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4E_CompColumn), Me.dt760_034.I_Q4E_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q12E_Comp.
        '''</summary>
        Public Property I_Q12E_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q12E_CompColumn), Me.dt760_034.I_Q12E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q12E_CompColumn), value, Me.dt760_034.I_Q12E_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q12E_Comp.
        '''</summary>
        Public ReadOnly Property I_Q12E_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q12E_CompColumn), Me.dt760_034.I_Q12E_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q18E_Comp.
        '''</summary>
        Public Property I_Q18E_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q18E_CompColumn), Me.dt760_034.I_Q18E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_Q18E_CompColumn), value, Me.dt760_034.I_Q18E_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_Q18E_Comp.
        '''</summary>
        Public ReadOnly Property I_Q18E_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_Q18E_CompColumn), Me.dt760_034.I_Q18E_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_I_Comp.
        '''</summary>
        Public Property I_I_Comp() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_I_CompColumn), Me.dt760_034.I_I_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_I_CompColumn), value, Me.dt760_034.I_I_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_I_Comp.
        '''</summary>
        Public ReadOnly Property I_I_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.I_I_CompColumn), Me.dt760_034.I_I_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column DirCamVersSede.
        '''</summary>
        Public Property DirCamVersSede() As Decimal
			Get
				' From here on the amounts are read with GetFieldDec instead of GetFieldlong. The
				' helper must match the property's declared type. Moving a column between Long and
				' Decimal means changing the declared type, the getter and the flag overload
				' together.
				Return Me.GetFieldDec(Me(Me.dt760_034.DirCamVersSedeColumn), Me.dt760_034.DirCamVersSedeColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.DirCamVersSedeColumn), value, Me.dt760_034.DirCamVersSedeColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column DirCamVersSede.
        '''</summary>
        Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.DirCamVersSedeColumn), Me.dt760_034.DirCamVersSedeColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_DirCamVersSede.
        '''</summary>
        Public Property I_DirCamVersSede() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamVersSedeColumn), Me.dt760_034.I_DirCamVersSedeColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_DirCamVersSedeColumn), value, Me.dt760_034.I_DirCamVersSedeColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_DirCamVersSede.
        '''</summary>
        Public ReadOnly Property I_DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamVersSedeColumn), Me.dt760_034.I_DirCamVersSedeColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column TotIRataT.
        '''</summary>
        Public Property TotIRataT() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataTColumn), Me.dt760_034.TotIRataTColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.TotIRataTColumn), value, Me.dt760_034.TotIRataTColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column TotIRataT.
        '''</summary>
        Public ReadOnly Property TotIRataT(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataTColumn), Me.dt760_034.TotIRataTColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column I_TotIRataT.
        '''</summary>
        Public Property I_TotIRataT() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataTColumn), Me.dt760_034.I_TotIRataTColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.I_TotIRataTColumn), value, Me.dt760_034.I_TotIRataTColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column I_TotIRataT.
        '''</summary>
        Public ReadOnly Property I_TotIRataT(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataTColumn), Me.dt760_034.I_TotIRataTColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column Q20E_Comp.
        '''</summary>
        Public Property Q20E_Comp() As Long
			Get
				' Q20E_Comp and Q23E_Comp have no I_ prefix but still use the whole-number helper,
				' like the I_..._Comp columns. The prefix therefore does not tell which helper or
				' type a column needs. DirCamVersSede and I_DirCamVersSede are both Decimal.
				Return Me.GetFieldlong(Me(Me.dt760_034.Q20E_CompColumn), Me.dt760_034.Q20E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.Q20E_CompColumn), value, Me.dt760_034.Q20E_CompColumn.ColumnName)
			End Set
        End Property
        
        '''<summary>
        '''Represents the property for column Q20E_Comp.
        '''</summary>
        Public ReadOnly Property Q20E_Comp(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_034.Q20E_CompColumn), Me.dt760_034.Q20E_CompColumn.ColumnName, bolNegative)
			End Get
        End Property
        
        '''<summary>
        '''Represents the property for column Q23E_Comp.
        '''</summary>
        Public Property Q23E_Comp() As Long
			Get
				' Q23E_Comp is the only column here without a read-only overload taking
				' bolNegative. Through this row bridator value can be read only with the sign as
				' stored.
				Return Me.GetFieldlong(Me(Me.dt760_034.Q23E_CompColumn), Me.dt760_034.Q23E_CompColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_034.Q23E_CompColumn), value, Me.dt760_034.Q23E_CompColumn.ColumnName)
			End Set
        End Property
        
	End Class
	
End Class
