Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_155 As _760_155DataTable
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.ChiaveCustomColumn), Me.dt760_155.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.ChiaveCustomColumn), value, Me.dt760_155.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcAcc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.CalcAccColumn), Me.dt760_155.CalcAccColumn.ColumnName)
            End Get
            Set
                If (("0|1".Contains(value.ToString())  _
                            = false) _
                            AndAlso (Not (Me.IsNull(Me.dt760_155.CalcAccColumn) AndAlso (value.ToString = System.String.Empty)))) Then
                    Microsoft.VisualBasic.MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcAcc della t"& _ 
                            "abella 760_155", value.ToString), Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                    Return
                End If
                Me.SetField(Me(Me.dt760_155.CalcAccColumn), value, Me.dt760_155.CalcAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property X_Int70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_Int70Column), Me.dt760_155.X_Int70Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Int70Column), value, Me.dt760_155.X_Int70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Int70(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_Int70Column), Me.dt760_155.X_Int70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CreIRESDaRX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaRXColumn), Me.dt760_155.X_CreIRESDaRXColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreIRESDaRXColumn), value, Me.dt760_155.X_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreIRESDaRX(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaRXColumn), Me.dt760_155.X_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CreIRESDaCNM() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaCNMColumn), Me.dt760_155.X_CreIRESDaCNMColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreIRESDaCNMColumn), value, Me.dt760_155.X_CreIRESDaCNMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreIRESDaCNM(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreIRESDaCNMColumn), Me.dt760_155.X_CreIRESDaCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccColumn), Me.dt760_155.X_CreDimAccColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreDimAccColumn), value, Me.dt760_155.X_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreDimAcc(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccColumn), Me.dt760_155.X_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property x_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.x_CalcCredIRESColumn), Me.dt760_155.x_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                If (("0|1|2".Contains(value.ToString())  _
                            = false) _
                            AndAlso (Not (Me.IsNull(Me.dt760_155.x_CalcCredIRESColumn) AndAlso (value.ToString = System.String.Empty)))) Then
                    Microsoft.VisualBasic.MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna x_CalcCredIRES "& _ 
                            "della tabella 760_155", value.ToString), Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                    Return
                End If
                Me.SetField(Me(Me.dt760_155.x_CalcCredIRESColumn), value, Me.dt760_155.x_CalcCredIRESColumn.ColumnName)
            End Set
        End Property
        
        Public Property X_CreDimAccRUBanche() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUBancheColumn), Me.dt760_155.X_CreDimAccRUBancheColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreDimAccRUBancheColumn), value, Me.dt760_155.X_CreDimAccRUBancheColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreDimAccRUBanche(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUBancheColumn), Me.dt760_155.X_CreDimAccRUBancheColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CreDimAccRUDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUDiCuiColumn), Me.dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreDimAccRUDiCuiColumn), value, Me.dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreDimAccRUDiCui(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUDiCuiColumn), Me.dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_CreDimAccRU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUColumn), Me.dt760_155.X_CreDimAccRUColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_CreDimAccRUColumn), value, Me.dt760_155.X_CreDimAccRUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_CreDimAccRU(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_CreDimAccRUColumn), Me.dt760_155.X_CreDimAccRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Calc_Acconti() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.X_Calc_AccontiColumn), Me.dt760_155.X_Calc_AccontiColumn.ColumnName)
            End Get
            Set
                If (("0|1|2|3|4".Contains(value.ToString())  _
                            = false) _
                            AndAlso (Not (Me.IsNull(Me.dt760_155.X_Calc_AccontiColumn) AndAlso (value.ToString = System.String.Empty)))) Then
                    Microsoft.VisualBasic.MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_Calc_Accont"& _ 
                            "i della tabella 760_155", value.ToString), Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Nothing)
                    Return
                End If
                Me.SetField(Me(Me.dt760_155.X_Calc_AccontiColumn), value, Me.dt760_155.X_Calc_AccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property X_ImpSogIrpegCN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpegCNColumn), Me.dt760_155.X_ImpSogIrpegCNColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_ImpSogIrpegCNColumn), value, Me.dt760_155.X_ImpSogIrpegCNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_ImpSogIrpegCN(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpegCNColumn), Me.dt760_155.X_ImpSogIrpegCNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_ImpSogIrpeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpegColumn), Me.dt760_155.X_ImpSogIrpegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_ImpSogIrpegColumn), value, Me.dt760_155.X_ImpSogIrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_ImpSogIrpeg(bolNegative as boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.X_ImpSogIrpegColumn), Me.dt760_155.X_ImpSogIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc98() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc98Column), Me.dt760_155.X_Acc98Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Acc98Column), value, Me.dt760_155.X_Acc98Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc98(bolNegative as boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc98Column), Me.dt760_155.X_Acc98Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1Column), Me.dt760_155.X_Acc1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Acc1Column), value, Me.dt760_155.X_Acc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1(bolNegative as boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1Column), Me.dt760_155.X_Acc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc1_2004Imp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_2004ImpColumn), Me.dt760_155.X_Acc1_2004ImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Acc1_2004ImpColumn), value, Me.dt760_155.X_Acc1_2004ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc1_2004Imp(bolNegative as boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc1_2004ImpColumn), Me.dt760_155.X_Acc1_2004ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2Column), Me.dt760_155.X_Acc2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Acc2Column), value, Me.dt760_155.X_Acc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2(bolNegative as boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2Column), Me.dt760_155.X_Acc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_Acc2_2004Imp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_2004ImpColumn), Me.dt760_155.X_Acc2_2004ImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_Acc2_2004ImpColumn), value, Me.dt760_155.X_Acc2_2004ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_Acc2_2004Imp(bolNegative as boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_Acc2_2004ImpColumn), Me.dt760_155.X_Acc2_2004ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_IrpCreColumn), Me.dt760_155.X_IrpCreColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_IrpCreColumn), value, Me.dt760_155.X_IrpCreColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
