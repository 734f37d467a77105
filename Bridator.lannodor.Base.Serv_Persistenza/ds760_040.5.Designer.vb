Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
	Inherits DataSetBase
	
	
	Partial Public Class _760_040Row
		Inherits DataRowBase
		
		
		Public ReadOnly Property IIAccVerIR(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(Me.dt760_040.IIAccVerIRColumn), Me.dt760_040.IIAccVerIRColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		
		Public Property CreRivAttiRec As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.CreRivAttiRecColumn), Me.dt760_040.CreRivAttiRecColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.CreRivAttiRecColumn), Value, Me.dt760_040.CreRivAttiRecColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property CreRivAttiRec(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.CreRivAttiRecColumn), Me.dt760_040.CreRivAttiRecColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR25VersF24 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR25VersF24Column), Me.dt760_040.IR25VersF24Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR25VersF24Column), Value, Me.dt760_040.IR25VersF24Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR25VersF24(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR25VersF24Column), Me.dt760_040.IR25VersF24Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property CodReg As String
			Get
				Return GetFieldString(Me(Me.dt760_040.CodRegColumn), Me.dt760_040.CodRegColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt760_040.CodRegColumn), Value, Me.dt760_040.CodRegColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property DesReg_Irap As String
			Get
				Return GetFieldString(Me(Me.dt760_040.DesReg_IrapColumn), Me.dt760_040.DesReg_IrapColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt760_040.DesReg_IrapColumn), Value, Me.dt760_040.DesReg_IrapColumn.ColumnName)
			End Set
		End Property
		
		
		Public Property IrapDaVers As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IrapDaVersColumn), Me.dt760_040.IrapDaVersColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IrapDaVersColumn), Value, Me.dt760_040.IrapDaVersColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IrapDaVers(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IrapDaVersColumn), Me.dt760_040.IrapDaVersColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR26 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR26Column), Me.dt760_040.IR26Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR26Column), Value, Me.dt760_040.IR26Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR26(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR26Column), Me.dt760_040.IR26Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR27 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR27Column), Me.dt760_040.IR27Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR27Column), Value, Me.dt760_040.IR27Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR27(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR27Column), Me.dt760_040.IR27Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR28Man As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR28ManColumn), Me.dt760_040.IR28ManColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR28ManColumn), Value, Me.dt760_040.IR28ManColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR28Man(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR28ManColumn), Me.dt760_040.IR28ManColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property EccZFU As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.EccZFUColumn), Me.dt760_040.EccZFUColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.EccZFUColumn), Value, Me.dt760_040.EccZFUColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property EccZFU(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.EccZFUColumn), Me.dt760_040.EccZFUColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR28c3 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR28c3Column), Me.dt760_040.IR28c3Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR28c3Column), Value, Me.dt760_040.IR28c3Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR28c3(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR28c3Column), Me.dt760_040.IR28c3Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR29 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR29Column), Me.dt760_040.IR29Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR29Column), Value, Me.dt760_040.IR29Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR29(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR29Column), Me.dt760_040.IR29Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR30 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR30Column), Me.dt760_040.IR30Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR30Column), Value, Me.dt760_040.IR30Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR30(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR30Column), Me.dt760_040.IR30Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property IR31ParIva As String
			Get
				Return GetFieldString(Me(Me.dt760_040.IR31ParIvaColumn), Me.dt760_040.IR31ParIvaColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR31ParIvaColumn), Value, Me.dt760_040.IR31ParIvaColumn.ColumnName)
			End Set
		End Property


		Public Property IR31 As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR31Column), Me.dt760_040.IR31Column.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.IR31Column), Value, Me.dt760_040.IR31Column.ColumnName)
			End Set
		End Property


		Public ReadOnly Property IR31(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.IR31Column), Me.dt760_040.IR31Column.ColumnName, bolNegative)
			End Get
		End Property


		Public Property UtiCreIrap As Short
			Get
				Return GetFieldShort(Me(Me.dt760_040.UtiCreIrapColumn), Me.dt760_040.UtiCreIrapColumn.ColumnName)
			End Get
			Set
				If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreIrap della tabella 760_040", Value.ToString))
				Else
					Me.SetField(Me(Me.dt760_040.UtiCreIrapColumn), Value, Me.dt760_040.UtiCreIrapColumn.ColumnName)
				End If
			End Set
		End Property


		Public Property ModCompInt As Short
			Get
				Return GetFieldShort(Me(Me.dt760_040.ModCompIntColumn), Me.dt760_040.ModCompIntColumn.ColumnName)
			End Get
			Set
				If Not "0|1|2".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 760_040", Value.ToString))
				Else
					Me.SetField(Me(Me.dt760_040.ModCompIntColumn), Value, Me.dt760_040.ModCompIntColumn.ColumnName)
				End If
			End Set
		End Property


		Public Property TotValProd_Rid As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.TotValProd_RidColumn), Me.dt760_040.TotValProd_RidColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.TotValProd_RidColumn), Value, Me.dt760_040.TotValProd_RidColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property TotValProd_Rid(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.TotValProd_RidColumn), Me.dt760_040.TotValProd_RidColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property TotValProd_Rid_Flag As Short
			Get
				Return GetFieldShort(Me(Me.dt760_040.TotValProd_Rid_FlagColumn), Me.dt760_040.TotValProd_Rid_FlagColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dt760_040.TotValProd_Rid_FlagColumn), Value, Me.dt760_040.TotValProd_Rid_FlagColumn.ColumnName)
			End Set
		End Property


		Public Property Dedart11c1letta_Rid As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.Dedart11c1letta_RidColumn), Me.dt760_040.Dedart11c1letta_RidColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.Dedart11c1letta_RidColumn), Value, Me.dt760_040.Dedart11c1letta_RidColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property Dedart11c1letta_Rid(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.Dedart11c1letta_RidColumn), Me.dt760_040.Dedart11c1letta_RidColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Property Dedart11c1aIC67_Rid As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.Dedart11c1aIC67_RidColumn), Me.dt760_040.Dedart11c1aIC67_RidColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.Dedart11c1aIC67_RidColumn), Value, Me.dt760_040.Dedart11c1aIC67_RidColumn.ColumnName)
			End Set
		End Property


		Public ReadOnly Property Dedart11c1aIC67_Rid(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.Dedart11c1aIC67_RidColumn), Me.dt760_040.Dedart11c1aIC67_RidColumn.ColumnName, bolNegative)
			End Get
		End Property


		Public Overloads Property DedCosPersDip_Rid As Long
			Get
				Return GetFieldlong(Me(Me.dt760_040.DedCosPersDip_RidColumn), Me.dt760_040.DedCosPersDip_RidColumn.ColumnName, False)
			End Get
			Set
				SetField(Me(Me.dt760_040.DedCosPersDip_RidColumn), Value, Me.dt760_040.DedCosPersDip_RidColumn.ColumnName)
			End Set
		End Property

	End Class
	
End Class
