Option Strict Off
Option Explicit On

Partial Public Class ds760_166
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Public Partial Class _760_166Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Public Property S_VO() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_VOColumn), Me.dt760_166.S_VOColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.S_VOColumn), value, Me.dt760_166.S_VOColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S_VO(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_VOColumn), Me.dt760_166.S_VOColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property S_IS() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_ISColumn), Me.dt760_166.S_ISColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.S_ISColumn), value, Me.dt760_166.S_ISColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S_IS(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_ISColumn), Me.dt760_166.S_ISColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property S_IR() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_IRColumn), Me.dt760_166.S_IRColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.S_IRColumn), value, Me.dt760_166.S_IRColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S_IR(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_IRColumn), Me.dt760_166.S_IRColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property S_RN() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_RNColumn), Me.dt760_166.S_RNColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.S_RNColumn), value, Me.dt760_166.S_RNColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S_RN(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_RNColumn), Me.dt760_166.S_RNColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property S_Studi() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_StudiColumn), Me.dt760_166.S_StudiColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.S_StudiColumn), value, Me.dt760_166.S_StudiColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property S_Studi(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.S_StudiColumn), Me.dt760_166.S_StudiColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_IE() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_IEColumn), Me.dt760_166.E_IEColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_IEColumn), value, Me.dt760_166.E_IEColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_IE(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_IEColumn), Me.dt760_166.E_IEColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_IK() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_IKColumn), Me.dt760_166.E_IKColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_IKColumn), value, Me.dt760_166.E_IKColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_IK(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_IKColumn), Me.dt760_166.E_IKColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RA() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RAColumn), Me.dt760_166.E_RAColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RAColumn), value, Me.dt760_166.E_RAColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RA(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RAColumn), Me.dt760_166.E_RAColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RB() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RBColumn), Me.dt760_166.E_RBColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RBColumn), value, Me.dt760_166.E_RBColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RB(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RBColumn), Me.dt760_166.E_RBColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_CE() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_CEColumn), Me.dt760_166.E_CEColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_CEColumn), value, Me.dt760_166.E_CEColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_CE(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_CEColumn), Me.dt760_166.E_CEColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_TR() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_TRColumn), Me.dt760_166.E_TRColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_TRColumn), value, Me.dt760_166.E_TRColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_TR(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_TRColumn), Me.dt760_166.E_TRColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RC() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RCColumn), Me.dt760_166.E_RCColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RCColumn), value, Me.dt760_166.E_RCColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RC(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RCColumn), Me.dt760_166.E_RCColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RD() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RDColumn), Me.dt760_166.E_RDColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RDColumn), value, Me.dt760_166.E_RDColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RD(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RDColumn), Me.dt760_166.E_RDColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RE() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_REColumn), Me.dt760_166.E_REColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_REColumn), value, Me.dt760_166.E_REColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RE(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_REColumn), Me.dt760_166.E_REColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RF() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RFColumn), Me.dt760_166.E_RFColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RFColumn), value, Me.dt760_166.E_RFColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RF(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RFColumn), Me.dt760_166.E_RFColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RG() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RGColumn), Me.dt760_166.E_RGColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RGColumn), value, Me.dt760_166.E_RGColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RG(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RGColumn), Me.dt760_166.E_RGColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RS() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RSColumn), Me.dt760_166.E_RSColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RSColumn), value, Me.dt760_166.E_RSColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RS(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RSColumn), Me.dt760_166.E_RSColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RH() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RHColumn), Me.dt760_166.E_RHColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RHColumn), value, Me.dt760_166.E_RHColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RH(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RHColumn), Me.dt760_166.E_RHColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RI() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RIColumn), Me.dt760_166.E_RIColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RIColumn), value, Me.dt760_166.E_RIColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property E_RI(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RIColumn), Me.dt760_166.E_RIColumn.ColumnName, bolNegative)
			End Get
		End Property

		
		Public Property E_RK() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_166.E_RKColumn), Me.dt760_166.E_RKColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Me(Me.dt760_166.E_RKColumn), value, Me.dt760_166.E_RKColumn.ColumnName)
			End Set
		End Property

	End Class
	

End Class
