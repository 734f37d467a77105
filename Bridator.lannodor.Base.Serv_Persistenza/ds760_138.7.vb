' Exposes the columns of one row of table 760_138 as typed properties. Each getter reads the row's
' current cell for a column of the table object dt760_138 and passes that value and the column's
' name to a typed read helper of the base row class. Each setter hands the new value, the current
' cell and the column name to the base generic SetField. The four Aliquota setters also check the
' value before writing, and for a value outside the allowed set they only show a message box.
Partial Public Class ds760_138
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_138Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' The five NoConvRate properties follow the same String pattern, each bound to its own
        ''' column of dt760_138.
        ''' </summary>
        Public Property S508NoConvRate() As String
			Get
				' The current cell value and the column name both go to GetFieldString, so any
				' conversion of a stored value to a String is done by the base class.
				Return Me.GetFieldString(Me(Me.dt760_138.S508NoConvRateColumn), Me.dt760_138.S508NoConvRateColumn.ColumnName)
			End Get
			Set
				' SetField receives the old cell value, the new value and the column name, and the
				' write itself is done by the base row class.
				Me.SetField(Of String)(Me(Me.dt760_138.S508NoConvRateColumn), value, Me.dt760_138.S508NoConvRateColumn.ColumnName)
			End Set
		End Property
        
        Public Property S509NoConvRate() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_138.S509NoConvRateColumn), Me.dt760_138.S509NoConvRateColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of String)(Me(Me.dt760_138.S509NoConvRateColumn), value, Me.dt760_138.S509NoConvRateColumn.ColumnName)
			End Set
		End Property
        
        Public Property S510NoConvRate() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_138.S510NoConvRateColumn), Me.dt760_138.S510NoConvRateColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of String)(Me(Me.dt760_138.S510NoConvRateColumn), value, Me.dt760_138.S510NoConvRateColumn.ColumnName)
			End Set
		End Property
        
        Public Property S511NoConvRate() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_138.S511NoConvRateColumn), Me.dt760_138.S511NoConvRateColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of String)(Me(Me.dt760_138.S511NoConvRateColumn), value, Me.dt760_138.S511NoConvRateColumn.ColumnName)
			End Set
		End Property
        
        Public Property S512NoConvRate() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_138.S512NoConvRateColumn), Me.dt760_138.S512NoConvRateColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of String)(Me(Me.dt760_138.S512NoConvRateColumn), value, Me.dt760_138.S512NoConvRateColumn.ColumnName)
			End Set
		End Property
        
        ''' <summary>
        ''' The getter reads through GetFieldShort, so conversion to Short is done by the base
        ''' class, and no range check is made on reads.
        ''' </summary>
        Public Property S509Aliquota() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_138.S509AliquotaColumn), Me.dt760_138.S509AliquotaColumn.ColumnName)
			End Get
			Set
				' The check is a substring test on the decimal text of the value against "0|1|2",
				' so only 0, 1 and 2 pass. For example, 3 gives "3", which is not found; 12 gives
				' "12", which is also not found; -1 gives "-1", which fails as well.
				If (Not "0|1|2".Contains(value.ToString)) Then
					' A rejected value opens a modal message box and the column keeps its old
					' value. No exception is raised, so the caller cannot tell the write was
					' skipped.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S509Aliquota della tabella 760_138", value.ToString))
				Else
					Me.SetField(Of Short)(Me(Me.dt760_138.S509AliquotaColumn), value, Me.dt760_138.S509AliquotaColumn.ColumnName)
				End If
			End Set
		End Property
        
        Public Property S510Aliquota() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_138.S510AliquotaColumn), Me.dt760_138.S510AliquotaColumn.ColumnName)
			End Get
			Set
				If (Not "0|1|2".Contains(value.ToString)) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S510Aliquota della tabella 760_138", value.ToString))
				Else
					Me.SetField(Of Short)(Me(Me.dt760_138.S510AliquotaColumn), value, Me.dt760_138.S510AliquotaColumn.ColumnName)
				End If
			End Set
		End Property
        
        Public Property S511Aliquota() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_138.S511AliquotaColumn), Me.dt760_138.S511AliquotaColumn.ColumnName)
			End Get
			Set
				If (Not "0|1|2".Contains(value.ToString)) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S511Aliquota della tabella 760_138", value.ToString))
				Else
					Me.SetField(Of Short)(Me(Me.dt760_138.S511AliquotaColumn), value, Me.dt760_138.S511AliquotaColumn.ColumnName)
				End If
			End Set
		End Property
        
        Public Property S512Aliquota() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt760_138.S512AliquotaColumn), Me.dt760_138.S512AliquotaColumn.ColumnName)
			End Get
			Set
				If (Not "0|1|2".Contains(value.ToString)) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S512Aliquota della tabella 760_138", value.ToString))
				Else
					Me.SetField(Of Short)(Me(Me.dt760_138.S512AliquotaColumn), value, Me.dt760_138.S512AliquotaColumn.ColumnName)
				End If
			End Set
		End Property
        
        ''' <summary>
        ''' Sys_NumArc is a String column, read and written with the same pattern as the NoConvRate
        ''' properties.
        ''' </summary>
        Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_138.Sys_NumArcColumn), Me.dt760_138.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of String)(Me(Me.dt760_138.Sys_NumArcColumn), value, Me.dt760_138.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
        
        ''' <summary>
        ''' Sys_Identity is read through GetFieldInt and written with SetField(Of Integer), with no
        ''' check on the value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dt760_138.Sys_IdentityColumn), Me.dt760_138.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of Integer)(Me(Me.dt760_138.Sys_IdentityColumn), value, Me.dt760_138.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
        
        ''' <summary>
        ''' Sys_NumDic uses the same Integer read and write path as Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dt760_138.Sys_NumDicColumn), Me.dt760_138.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				Me.SetField(Of Integer)(Me(Me.dt760_138.Sys_NumDicColumn), value, Me.dt760_138.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
        	
	End Class
	
End Class
