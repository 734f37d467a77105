Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ForzaturaCNM() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.ForzaturaCNMColumn), Me.dt760_088.ForzaturaCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1".Contains(value.ToString) = False Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaCNM della tabella 760_088", value.ToString))
                SetField(Me(Me.dt760_088.ForzaturaCNMColumn), value, Me.dt760_088.ForzaturaCNMColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaturaS_Irap() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.ForzaturaS_IrapColumn), Me.dt760_088.ForzaturaS_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1".Contains(value.ToString) = False Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaS_Irap della tabella 760_088", value.ToString))
                SetField(Me(Me.dt760_088.ForzaturaS_IrapColumn), value, Me.dt760_088.ForzaturaS_IrapColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaturaE_Irap() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.ForzaturaE_IrapColumn), Me.dt760_088.ForzaturaE_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1".Contains(value.ToString) = False Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaE_Irap della tabella 760_088", value.ToString))
                SetField(Me(Me.dt760_088.ForzaturaE_IrapColumn), value, Me.dt760_088.ForzaturaE_IrapColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichIC() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichICColumn), Me.dt760_088.S_RichICColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichICColumn), value, Me.dt760_088.S_RichICColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichF() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichFColumn), Me.dt760_088.S_RichFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichFColumn), value, Me.dt760_088.S_RichFColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichS() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichSColumn), Me.dt760_088.S_RichSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichSColumn), value, Me.dt760_088.S_RichSColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichA() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichAColumn), Me.dt760_088.S_RichAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichAColumn), value, Me.dt760_088.S_RichAColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichB() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichBColumn), Me.dt760_088.S_RichBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichBColumn), value, Me.dt760_088.S_RichBColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichH() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichHColumn), Me.dt760_088.S_RichHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichHColumn), value, Me.dt760_088.S_RichHColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichL() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichLColumn), Me.dt760_088.S_RichLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichLColumn), value, Me.dt760_088.S_RichLColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichT() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichTColumn), Me.dt760_088.S_RichTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichTColumn), value, Me.dt760_088.S_RichTColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichTR() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichTRColumn), Me.dt760_088.S_RichTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichTRColumn), value, Me.dt760_088.S_RichTRColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichI() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichIColumn), Me.dt760_088.S_RichIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichIColumn), value, Me.dt760_088.S_RichIColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichI_2() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichI_2Column), Me.dt760_088.S_RichI_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichI_2Column), value, Me.dt760_088.S_RichI_2Column.ColumnName)
            End Set
        End Property
        Public Property S_RichK() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichKColumn), Me.dt760_088.S_RichKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichKColumn), value, Me.dt760_088.S_RichKColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichMColumn), Me.dt760_088.S_RichMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichMColumn), value, Me.dt760_088.S_RichMColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichN() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichNColumn), Me.dt760_088.S_RichNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichNColumn), value, Me.dt760_088.S_RichNColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichPN() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichPNColumn), Me.dt760_088.S_RichPNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichPNColumn), value, Me.dt760_088.S_RichPNColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichX() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichXColumn), Me.dt760_088.S_RichXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichXColumn), value, Me.dt760_088.S_RichXColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichO() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichOColumn), Me.dt760_088.S_RichOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichOColumn), value, Me.dt760_088.S_RichOColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichO_2() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichO_2Column), Me.dt760_088.S_RichO_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichO_2Column), value, Me.dt760_088.S_RichO_2Column.ColumnName)
            End Set
        End Property
        Public Property S_RichQ() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichQColumn), Me.dt760_088.S_RichQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichQColumn), value, Me.dt760_088.S_RichQColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichU() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichUColumn), Me.dt760_088.S_RichUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichUColumn), value, Me.dt760_088.S_RichUColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichCompColumn), Me.dt760_088.S_RichCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichCompColumn), value, Me.dt760_088.S_RichCompColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichV() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichVColumn), Me.dt760_088.S_RichVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichVColumn), value, Me.dt760_088.S_RichVColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichV_2() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichV_2Column), Me.dt760_088.S_RichV_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichV_2Column), value, Me.dt760_088.S_RichV_2Column.ColumnName)
            End Set
        End Property
        Public Property S_RichZ() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichZColumn), Me.dt760_088.S_RichZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichZColumn), value, Me.dt760_088.S_RichZColumn.ColumnName)
            End Set
        End Property
        Public Property S_RichAC() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.S_RichACColumn), Me.dt760_088.S_RichACColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.S_RichACColumn), value, Me.dt760_088.S_RichACColumn.ColumnName)
            End Set
        End Property
    End Class


End Class
