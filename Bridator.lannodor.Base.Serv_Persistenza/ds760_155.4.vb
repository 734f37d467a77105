Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_155
    Inherits DatasetBase
    
    Partial Public Class _760_155Row
        Inherits DataRowBase
        
		'''<summary>
        '''Represents strongly named property for accessing the I_IAccDov_Rid column
        '''</summary>
        Public Property I_IAccDov_Rid As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IAccDov_RidColumn), Me.dt760_155.I_IAccDov_RidColumn.ColumnName, False)
            End Get
            Set
				' The numeric setters write Value with no range or sign check. Only the Int16 flag
				' columns are checked against a list of allowed codes.
				SetField(Me(Me.dt760_155.I_IAccDov_RidColumn), Value, Me.dt760_155.I_IAccDov_RidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads the same column as the property above. bolNegative is handed to GetFieldDec,
        ''' while the plain getter always passes False, so the two reads differ only in that flag.
        ''' </summary>
        Public ReadOnly Property [I_IAccDov_Rid](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IAccDov_RidColumn), Me.dt760_155.I_IAccDov_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the I_IAccVers_Rid column
        '''</summary>
        Public Property I_IAccVers_Rid As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IAccVers_RidColumn), Me.dt760_155.I_IAccVers_RidColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.I_IAccVers_RidColumn), Value, Me.dt760_155.I_IAccVers_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [I_IAccVers_Rid](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IAccVers_RidColumn), Me.dt760_155.I_IAccVers_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the I_IIAccDov_Rid column
        '''</summary>
        Public Property I_IIAccDov_Rid As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IIAccDov_RidColumn), Me.dt760_155.I_IIAccDov_RidColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.I_IIAccDov_RidColumn), Value, Me.dt760_155.I_IIAccDov_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [I_IIAccDov_Rid](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IIAccDov_RidColumn), Me.dt760_155.I_IIAccDov_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the I_IIAccVers_Rid column
        '''</summary>
        Public Property I_IIAccVers_Rid As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IIAccVers_RidColumn), Me.dt760_155.I_IIAccVers_RidColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.I_IIAccVers_RidColumn), Value, Me.dt760_155.I_IIAccVers_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [I_IIAccVers_Rid](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_IIAccVers_RidColumn), Me.dt760_155.I_IIAccVers_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the I_CredUtil_Rid column
        '''</summary>
        Public Property I_CredUtil_Rid As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_CredUtil_RidColumn), Me.dt760_155.I_CredUtil_RidColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.I_CredUtil_RidColumn), Value, Me.dt760_155.I_CredUtil_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [I_CredUtil_Rid](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.I_CredUtil_RidColumn), Me.dt760_155.I_CredUtil_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTaxEti column
        '''</summary>
        Public Property CrTaxEti As Int64 
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTaxEtiColumn), Me.dt760_155.CrTaxEtiColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTaxEtiColumn), Value, Me.dt760_155.CrTaxEtiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For Int64 columns the flag goes to GetFieldlong instead. The plain CrTaxEti getter
        ''' passes False.
        ''' </summary>
        Public ReadOnly Property [CrTaxEti](bolNegative As Boolean) As Int64
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTaxEtiColumn), Me.dt760_155.CrTaxEtiColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTaxEtiUtiDimFlag column
        '''</summary>
        Public Property CrTaxEtiUtiDimFlag As Int16
            Get
				' Flag columns are read through GetFieldShort, which takes no bolNegative
				' argument, so these properties have no flag overload.
				Return GetFieldShort(Me(Me.dt760_155.CrTaxEtiUtiDimFlagColumn), Me.dt760_155.CrTaxEtiUtiDimFlagColumn.ColumnName)
            End Get
            Set
				'If value is not a valid value for the combo a Message Box is shown
				If Not "0|1|2".Contains(value.ToString) Then
					' The test is a substring search in the pipe-separated list, not a numeric
					' range check. The listed digits are always separated by "|", so only the
					' single digits 0, 1 and 2 match. 12 gives "12" and -1 gives "-1"; neither
					' occurs in "0|1|2", so both end up here. A rejected value is not written and
					' the column keeps bridator previous content. The message box waits for the user to
					' close it, and the caller gets no exception or return value saying the
					' assignment was dropped.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTaxEtiUtiDimFlag della tabella 760_155", value.ToString))
				Else
					' Only a value that passed the list check reaches the column. Code reading
					' this flag back can count on one of 0, 1 or 2 only as long as every write
					' goes through this setter.
					SetField(Me(Me.dt760_155.CrTaxEtiUtiDimFlagColumn), Value, Me.dt760_155.CrTaxEtiUtiDimFlagColumn.ColumnName)
				End If
			End Set
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTaxEtiUtiDim column
        '''</summary>
        Public Property CrTaxEtiUtiDim As Int64 
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTaxEtiUtiDimColumn), Me.dt760_155.CrTaxEtiUtiDimColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTaxEtiUtiDimColumn), Value, Me.dt760_155.CrTaxEtiUtiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [CrTaxEtiUtiDim](bolNegative As Boolean) As Int64
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTaxEtiUtiDimColumn), Me.dt760_155.CrTaxEtiUtiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTaxEtiUtiCom column
        '''</summary>
        Public Property CrTaxEtiUtiCom As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.CrTaxEtiUtiComColumn), Me.dt760_155.CrTaxEtiUtiComColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTaxEtiUtiComColumn), Value, Me.dt760_155.CrTaxEtiUtiComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [CrTaxEtiUtiCom](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.CrTaxEtiUtiComColumn), Me.dt760_155.CrTaxEtiUtiComColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTasSep column
        '''</summary>
        Public Property CrTasSep As Int64 
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTasSepColumn), Me.dt760_155.CrTasSepColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTasSepColumn), Value, Me.dt760_155.CrTasSepColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [CrTasSep](bolNegative As Boolean) As Int64
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTasSepColumn), Me.dt760_155.CrTasSepColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTasSepUtiDimFlag column
        '''</summary>
        Public Property CrTasSepUtiDimFlag As Int16
            Get
				Return GetFieldShort(Me(Me.dt760_155.CrTasSepUtiDimFlagColumn), Me.dt760_155.CrTasSepUtiDimFlagColumn.ColumnName)
            End Get
            Set
				'If value is not a valid value for the combo a Message Box is shown
				If Not "0|1|2".Contains(value.ToString) Then
					' This follows the same rule as CrTaxEtiUtiDimFlag. Only 0, 1 or 2 are stored;
					' any other value shows the message and is discarded without an exception.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTasSepUtiDimFlag della tabella 760_155", value.ToString))
				Else
					SetField(Me(Me.dt760_155.CrTasSepUtiDimFlagColumn), Value, Me.dt760_155.CrTasSepUtiDimFlagColumn.ColumnName)
				End If
			End Set
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTasSepUtiDim column
        '''</summary>
        Public Property CrTasSepUtiDim As Int64 
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTasSepUtiDimColumn), Me.dt760_155.CrTasSepUtiDimColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTasSepUtiDimColumn), Value, Me.dt760_155.CrTasSepUtiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [CrTasSepUtiDim](bolNegative As Boolean) As Int64
            Get
				Return GetFieldlong(Me(Me.dt760_155.CrTasSepUtiDimColumn), Me.dt760_155.CrTasSepUtiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the CrTasSepUtiCom column
        '''</summary>
        Public Property CrTasSepUtiCom As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.CrTasSepUtiComColumn), Me.dt760_155.CrTasSepUtiComColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.CrTasSepUtiComColumn), Value, Me.dt760_155.CrTasSepUtiComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [CrTasSepUtiCom](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.CrTasSepUtiComColumn), Me.dt760_155.CrTasSepUtiComColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the Q_Q49Imposta column
        '''</summary>
        Public Property Q_Q49Imposta As Int64 
            Get
				Return GetFieldlong(Me(Me.dt760_155.Q_Q49ImpostaColumn), Me.dt760_155.Q_Q49ImpostaColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.Q_Q49ImpostaColumn), Value, Me.dt760_155.Q_Q49ImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Q_Q49Imposta](bolNegative As Boolean) As Int64
            Get
				Return GetFieldlong(Me(Me.dt760_155.Q_Q49ImpostaColumn), Me.dt760_155.Q_Q49ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the Q_Q49_CalcAcconti column
        '''</summary>
        Public Property Q_Q49_CalcAcconti As Int16
            Get
				' The getter repeats no list check. It returns whatever the column holds,
				' including a code that did not come through the setter.
				Return GetFieldShort(Me(Me.dt760_155.Q_Q49_CalcAccontiColumn), Me.dt760_155.Q_Q49_CalcAccontiColumn.ColumnName)
            End Get
            Set
				'If value is not a valid value for the combo a Message Box is shown
				If Not "0|1|2|3|4".Contains(value.ToString) Then
					' This is the same list check with five codes. 0 to 4 pass, while 5, 10 or 34
					' fail because no such run of characters occurs in "0|1|2|3|4". A rejected
					' value leaves the stored code unchanged and only shows the message.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q_Q49_CalcAcconti della tabella 760_155", value.ToString))
				Else
					SetField(Me(Me.dt760_155.Q_Q49_CalcAccontiColumn), Value, Me.dt760_155.Q_Q49_CalcAccontiColumn.ColumnName)
				End If
			End Set
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the Q_Q49_AccTot column
        '''</summary>
        Public Property Q_Q49_AccTot As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_AccTotColumn), Me.dt760_155.Q_Q49_AccTotColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.Q_Q49_AccTotColumn), Value, Me.dt760_155.Q_Q49_AccTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Q_Q49_AccTot](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_AccTotColumn), Me.dt760_155.Q_Q49_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the Q_Q49_IAccDov column
        '''</summary>
        Public Property Q_Q49_IAccDov As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDovColumn), Me.dt760_155.Q_Q49_IAccDovColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.Q_Q49_IAccDovColumn), Value, Me.dt760_155.Q_Q49_IAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Q_Q49_IAccDov](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDovColumn), Me.dt760_155.Q_Q49_IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the Q_Q49_IIAccDov column
        '''</summary>
        Public Property Q_Q49_IIAccDov As Decimal 
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), Value, Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [Q_Q49_IIAccDov](bolNegative As Boolean) As Decimal
            Get
				Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

		'''<summary>
        '''Represents strongly named property for accessing the MS_ImpDov column
        '''</summary>
        Public Property MS_ImpDov As Int64 
            Get
				' MS_ImpDov has only the plain accessor. Bridator reads always pass False to
				' GetFieldlong, since no bolNegative overload exists for this column.
				Return GetFieldlong(Me(Me.dt760_155.MS_ImpDovColumn), Me.dt760_155.MS_ImpDovColumn.ColumnName, False)
            End Get
            Set
				SetField(Me(Me.dt760_155.MS_ImpDovColumn), Value, Me.dt760_155.MS_ImpDovColumn.ColumnName)
            End Set
        End Property
        
	End Class
	
End Class
