Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_155
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_155Row
        Inherits DataRowBase
        
        Public Property X_CreIRESDaRX_Magg() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_CreIRESDaRX_MaggColumn), [dt760_155].X_CreIRESDaRX_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_CreIRESDaRX_MaggColumn), value, [dt760_155].X_CreIRESDaRX_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreIRESDaRX_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_CreIRESDaRX_MaggColumn), [dt760_155].X_CreIRESDaRX_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CalcCredIRES_Magg() As Short
            Get
                Return Me.GetFieldShort(Me([dt760_155].X_CalcCredIRES_MaggColumn), [dt760_155].X_CalcCredIRES_MaggColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcCredIRES_Magg della tabella 760_155", value.ToString()))
                    Return
                End If
                Me.SetField(Me([dt760_155].X_CalcCredIRES_MaggColumn), value, [dt760_155].X_CalcCredIRES_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public Property X_CreDimAcc_Magg() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_CreDimAcc_MaggColumn), [dt760_155].X_CreDimAcc_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_CreDimAcc_MaggColumn), value, [dt760_155].X_CreDimAcc_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreDimAcc_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_CreDimAcc_MaggColumn), [dt760_155].X_CreDimAcc_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Calc_Acconti_Magg() As Short
            Get
                Return Me.GetFieldShort(Me([dt760_155].X_Calc_Acconti_MaggColumn), [dt760_155].X_Calc_Acconti_MaggColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3|4").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_Calc_Acconti_Magg della tabella 760_155", value.ToString()))
                    Return
                End If
                Me.SetField(Me([dt760_155].X_Calc_Acconti_MaggColumn), value, [dt760_155].X_Calc_Acconti_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public Property X_ImpSogIrpeg_Magg() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_ImpSogIrpeg_MaggColumn), [dt760_155].X_ImpSogIrpeg_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_ImpSogIrpeg_MaggColumn), value, [dt760_155].X_ImpSogIrpeg_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_ImpSogIrpeg_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].X_ImpSogIrpeg_MaggColumn), [dt760_155].X_ImpSogIrpeg_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc98_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc98_MaggColumn), [dt760_155].X_Acc98_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_Acc98_MaggColumn), value, [dt760_155].X_Acc98_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc98_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc98_MaggColumn), [dt760_155].X_Acc98_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc1_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc1_MaggColumn), [dt760_155].X_Acc1_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_Acc1_MaggColumn), value, [dt760_155].X_Acc1_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc1_MaggColumn), [dt760_155].X_Acc1_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc1_2004Imp_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc1_2004Imp_MaggColumn), [dt760_155].X_Acc1_2004Imp_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_Acc1_2004Imp_MaggColumn), value, [dt760_155].X_Acc1_2004Imp_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1_2004Imp_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc1_2004Imp_MaggColumn), [dt760_155].X_Acc1_2004Imp_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc2_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc2_MaggColumn), [dt760_155].X_Acc2_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_Acc2_MaggColumn), value, [dt760_155].X_Acc2_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc2_MaggColumn), [dt760_155].X_Acc2_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc2_2004Imp_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc2_2004Imp_MaggColumn), [dt760_155].X_Acc2_2004Imp_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_Acc2_2004Imp_MaggColumn), value, [dt760_155].X_Acc2_2004Imp_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2_2004Imp_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_Acc2_2004Imp_MaggColumn), [dt760_155].X_Acc2_2004Imp_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IrpCre_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_IrpCre_MaggColumn), [dt760_155].X_IrpCre_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].X_IrpCre_MaggColumn), value, [dt760_155].X_IrpCre_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_IrpCre_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].X_IrpCre_MaggColumn), [dt760_155].X_IrpCre_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_CodReg() As String
            Get
                Return Me.GetFieldString(Me([dt760_155].I_CodRegColumn), [dt760_155].I_CodRegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_CodRegColumn), value, [dt760_155].I_CodRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_DesReg_Irap() As String
            Get
                Return Me.GetFieldString(Me([dt760_155].I_DesReg_IrapColumn), [dt760_155].I_DesReg_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_DesReg_IrapColumn), value, [dt760_155].I_DesReg_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_CreIrap() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_CreIrapColumn), [dt760_155].I_CreIrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_CreIrapColumn), value, [dt760_155].I_CreIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_CreIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_CreIrapColumn), [dt760_155].I_CreIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_CalcCredIRAP() As Short
            Get
                Return Me.GetFieldShort(Me([dt760_155].I_CalcCredIRAPColumn), [dt760_155].I_CalcCredIRAPColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_CalcCredIRAP della tabella 760_155", value.ToString()))
                    Return
                End If
                Me.SetField(Me([dt760_155].I_CalcCredIRAPColumn), value, [dt760_155].I_CalcCredIRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_CreDimAccColumn), [dt760_155].I_CreDimAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_CreDimAccColumn), value, [dt760_155].I_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_CreDimAccColumn), [dt760_155].I_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_FlagCalcAcc_Rid() As Short
            Get
                Return Me.GetFieldShort(Me([dt760_155].I_FlagCalcAcc_RidColumn), [dt760_155].I_FlagCalcAcc_RidColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3|4").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_FlagCalcAcc_Rid della tabella 760_155", value.ToString()))
                    Return
                End If
                Me.SetField(Me([dt760_155].I_FlagCalcAcc_RidColumn), value, [dt760_155].I_FlagCalcAcc_RidColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_ImpAcconto_Rid() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_ImpAcconto_RidColumn), [dt760_155].I_ImpAcconto_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_ImpAcconto_RidColumn), value, [dt760_155].I_ImpAcconto_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpAcconto_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_155].I_ImpAcconto_RidColumn), [dt760_155].I_ImpAcconto_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AccTot_Rid() As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].I_AccTot_RidColumn), [dt760_155].I_AccTot_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_155].I_AccTot_RidColumn), value, [dt760_155].I_AccTot_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AccTot_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me([dt760_155].I_AccTot_RidColumn), [dt760_155].I_AccTot_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
