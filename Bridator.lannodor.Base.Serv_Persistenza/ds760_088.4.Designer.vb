Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ForzaturaE_Irap() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.ForzaturaE_IrapColumn), Me.dt760_088.ForzaturaE_IrapColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                If Not ("0|1").Contains(value.ToString()) Then
                    MsgBox( _
                        String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaE_Irap della tabella 760_088", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt760_088.ForzaturaE_IrapColumn), value, Me.dt760_088.ForzaturaE_IrapColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property S_RichIC() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichICColumn), Me.dt760_088.S_RichICColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichICColumn), value, Me.dt760_088.S_RichICColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichF() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichFColumn), Me.dt760_088.S_RichFColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichFColumn), value, Me.dt760_088.S_RichFColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichS() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichSColumn), Me.dt760_088.S_RichSColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichSColumn), value, Me.dt760_088.S_RichSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichA() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichAColumn), Me.dt760_088.S_RichAColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichAColumn), value, Me.dt760_088.S_RichAColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichB() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichBColumn), Me.dt760_088.S_RichBColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichBColumn), value, Me.dt760_088.S_RichBColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichH() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichHColumn), Me.dt760_088.S_RichHColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichHColumn), value, Me.dt760_088.S_RichHColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichL() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichLColumn), Me.dt760_088.S_RichLColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichLColumn), value, Me.dt760_088.S_RichLColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichT() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichTColumn), Me.dt760_088.S_RichTColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichTColumn), value, Me.dt760_088.S_RichTColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichTR() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichTRColumn), Me.dt760_088.S_RichTRColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichTRColumn), value, Me.dt760_088.S_RichTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichI() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichIColumn), Me.dt760_088.S_RichIColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichIColumn), value, Me.dt760_088.S_RichIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichI_2() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichI_2Column), Me.dt760_088.S_RichI_2Column.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichI_2Column), value, Me.dt760_088.S_RichI_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_RichK() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichKColumn), Me.dt760_088.S_RichKColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichKColumn), value, Me.dt760_088.S_RichKColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichM() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichMColumn), Me.dt760_088.S_RichMColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichMColumn), value, Me.dt760_088.S_RichMColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichN() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichNColumn), Me.dt760_088.S_RichNColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichNColumn), value, Me.dt760_088.S_RichNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichPN() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichPNColumn), Me.dt760_088.S_RichPNColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichPNColumn), value, Me.dt760_088.S_RichPNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichX() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichXColumn), Me.dt760_088.S_RichXColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichXColumn), value, Me.dt760_088.S_RichXColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichO() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichOColumn), Me.dt760_088.S_RichOColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichOColumn), value, Me.dt760_088.S_RichOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichO_2() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichO_2Column), Me.dt760_088.S_RichO_2Column.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichO_2Column), value, Me.dt760_088.S_RichO_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_RichQ() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichQColumn), Me.dt760_088.S_RichQColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichQColumn), value, Me.dt760_088.S_RichQColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichU() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichUColumn), Me.dt760_088.S_RichUColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichUColumn), value, Me.dt760_088.S_RichUColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichComp() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichCompColumn), Me.dt760_088.S_RichCompColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichCompColumn), value, Me.dt760_088.S_RichCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichV() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichVColumn), Me.dt760_088.S_RichVColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichVColumn), value, Me.dt760_088.S_RichVColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichV_2() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichV_2Column), Me.dt760_088.S_RichV_2Column.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichV_2Column), value, Me.dt760_088.S_RichV_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_RichZ() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichZColumn), Me.dt760_088.S_RichZColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichZColumn), value, Me.dt760_088.S_RichZColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichAC() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichACColumn), Me.dt760_088.S_RichACColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichACColumn), value, Me.dt760_088.S_RichACColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichFC() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichFCColumn), Me.dt760_088.S_RichFCColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichFCColumn), value, Me.dt760_088.S_RichFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichTN() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichTNColumn), Me.dt760_088.S_RichTNColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichTNColumn), value, Me.dt760_088.S_RichTNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichGN() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichGNColumn), Me.dt760_088.S_RichGNColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichGNColumn), value, Me.dt760_088.S_RichGNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichGC() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichGCColumn), Me.dt760_088.S_RichGCColumn.ColumnName)
            End Get
            Set(value As System.String)
                Me.SetField(Me(Me.dt760_088.S_RichGCColumn), value, Me.dt760_088.S_RichGCColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
