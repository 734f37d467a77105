Option Strict Off
Option Explicit On

Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		'*** 17--- GRUPPO 32
		
		Public Property TipoCalcAcc() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt760_032.TipoCalcAccColumn), Me.dt760_032.TipoCalcAccColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				If "0|1|2".Contains(Value.ToString) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCalcAcc della tabella 760_032", Value.ToString))
				Else
                    Me.SetField(Me(Me.dt760_032.TipoCalcAccColumn), Value, Me.dt760_032.TipoCalcAccColumn.ColumnName)
				End If
			End Set
		End Property
		
		
		Public Property VerificaAcconti() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt760_032.VerificaAccontiColumn), Me.dt760_032.VerificaAccontiColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				If "0|1".Contains(Value.ToString) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VerificaAcconti della tabella 760_032", Value.ToString))
				Else
                    Me.SetField(Me(Me.dt760_032.VerificaAccontiColumn), Value, Me.dt760_032.VerificaAccontiColumn.ColumnName)
				End If
			End Set
		End Property
		
        Public Property Ac1_IresDovOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresDovOldColumn), Me.dt760_032.Ac1_IresDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IresDovOldColumn), Value, Me.dt760_032.Ac1_IresDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IresDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresDovOldColumn), Me.dt760_032.Ac1_IresDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1_IresVerOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresVerOldColumn), Me.dt760_032.Ac1_IresVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IresVerOldColumn), Value, Me.dt760_032.Ac1_IresVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IresVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresVerOldColumn), Me.dt760_032.Ac1_IresVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2_IresDovOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresDovOldColumn), Me.dt760_032.Ac2_IresDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IresDovOldColumn), Value, Me.dt760_032.Ac2_IresDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresDovOldColumn), Me.dt760_032.Ac2_IresDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2_IresVerOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresVerOldColumn), Me.dt760_032.Ac2_IresVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IresVerOldColumn), Value, Me.dt760_032.Ac2_IresVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresVerOldColumn), Me.dt760_032.Ac2_IresVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1_IrapDovOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapDovOldColumn), Me.dt760_032.Ac1_IrapDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IrapDovOldColumn), Value, Me.dt760_032.Ac1_IrapDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapDovOldColumn), Me.dt760_032.Ac1_IrapDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1_IrapVerOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapVerOldColumn), Me.dt760_032.Ac1_IrapVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IrapVerOldColumn), Value, Me.dt760_032.Ac1_IrapVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapVerOldColumn), Me.dt760_032.Ac1_IrapVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_IrapDovOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapDovOldColumn), Me.dt760_032.Ac2_IrapDovOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IrapDovOldColumn), Value, Me.dt760_032.Ac2_IrapDovOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapDovOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapDovOldColumn), Me.dt760_032.Ac2_IrapDovOldColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_IrapVerOld() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapVerOldColumn), Me.dt760_032.Ac2_IrapVerOldColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IrapVerOldColumn), Value, Me.dt760_032.Ac2_IrapVerOldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapVerOld(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapVerOldColumn), Me.dt760_032.Ac2_IrapVerOldColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property Ac1_IresCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresCorrColumn), Me.dt760_032.Ac1_IresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IresCorrColumn), Value, Me.dt760_032.Ac1_IresCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IresCorrColumn), Me.dt760_032.Ac1_IresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2_IresCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresCorrColumn), Me.dt760_032.Ac2_IresCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IresCorrColumn), Value, Me.dt760_032.Ac2_IresCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IresCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IresCorrColumn), Me.dt760_032.Ac2_IresCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac1_IrapCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapCorrColumn), Me.dt760_032.Ac1_IrapCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1_IrapCorrColumn), Value, Me.dt760_032.Ac1_IrapCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac1_IrapCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1_IrapCorrColumn), Me.dt760_032.Ac1_IrapCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Ac2_IrapCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapCorrColumn), Me.dt760_032.Ac2_IrapCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2_IrapCorrColumn), Value, Me.dt760_032.Ac2_IrapCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ac2_IrapCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2_IrapCorrColumn), Me.dt760_032.Ac2_IrapCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property TR3VIRataTot_18() As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_18Column), Me.dt760_032.TR3VIRataTot_18Column.ColumnName, False)
			End Get
			Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_18Column), Value, Me.dt760_032.TR3VIRataTot_18Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TR3VIRataTot_18(ByVal bolNegative As Boolean) As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_18Column), Me.dt760_032.TR3VIRataTot_18Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TR3VIRataTot_Com_18() As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Com_18Column), Me.dt760_032.TR3VIRataTot_Com_18Column.ColumnName, False)
			End Get
			Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Com_18Column), Value, Me.dt760_032.TR3VIRataTot_Com_18Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TR3VIRataTot_Com_18(ByVal bolNegative As Boolean) As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Com_18Column), Me.dt760_032.TR3VIRataTot_Com_18Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TR3VIRataTot_Ban_18() As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_18Column), Me.dt760_032.TR3VIRataTot_Ban_18Column.ColumnName, False)
			End Get
			Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Ban_18Column), Value, Me.dt760_032.TR3VIRataTot_Ban_18Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TR3VIRataTot_Ban_18(ByVal bolNegative As Boolean) As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_18Column), Me.dt760_032.TR3VIRataTot_Ban_18Column.ColumnName, bolNegative)
			End Get
		End Property
		Public Property TR3VIRataTot_Add_18() As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_18Column), Me.dt760_032.TR3VIRataTot_Add_18Column.ColumnName, False)
			End Get
			Set(ByVal Value As decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Add_18Column), Value, Me.dt760_032.TR3VIRataTot_Add_18Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property TR3VIRataTot_Add_18(ByVal bolNegative As Boolean) As decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_18Column), Me.dt760_032.TR3VIRataTot_Add_18Column.ColumnName, bolNegative)
			End Get
		End Property
		
    End Class
	
End Class
