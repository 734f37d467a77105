Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_088 As _IVA_088DataTable
		
		Public Property RichK() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichKColumn), Me.dtIVA_088.RichKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichKColumn), value, Me.dtIVA_088.RichKColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichVM() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichVMColumn), Me.dtIVA_088.RichVMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichVMColumn), value, Me.dtIVA_088.RichVMColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichVN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichVNColumn), Me.dtIVA_088.RichVNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichVNColumn), value, Me.dtIVA_088.RichVNColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichLColumn), Me.dtIVA_088.RichLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichLColumn), value, Me.dtIVA_088.RichLColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichO() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichOColumn), Me.dtIVA_088.RichOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichOColumn), value, Me.dtIVA_088.RichOColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichSColumn), Me.dtIVA_088.RichSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichSColumn), value, Me.dtIVA_088.RichSColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichV() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichVColumn), Me.dtIVA_088.RichVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichVColumn), value, Me.dtIVA_088.RichVColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichW() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichWColumn), Me.dtIVA_088.RichWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichWColumn), value, Me.dtIVA_088.RichWColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichCompColumn), Me.dtIVA_088.RichCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichCompColumn), value, Me.dtIVA_088.RichCompColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichT() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichTColumn), Me.dtIVA_088.RichTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichTColumn), value, Me.dtIVA_088.RichTColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichVG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichVGColumn), Me.dtIVA_088.RichVGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichVGColumn), value, Me.dtIVA_088.RichVGColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichCS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichCSColumn), Me.dtIVA_088.RichCSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichCSColumn), value, Me.dtIVA_088.RichCSColumn.ColumnName)
            End Set
        End Property
        
		Public Property RichP() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.RichPColumn), Me.dtIVA_088.RichPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.RichPColumn), value, Me.dtIVA_088.RichPColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompAColumn), Me.dtIVA_088.CompAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompAColumn), value, Me.dtIVA_088.CompAColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompB() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompBColumn), Me.dtIVA_088.CompBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompBColumn), value, Me.dtIVA_088.CompBColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompA_S3A() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompA_S3AColumn), Me.dtIVA_088.CompA_S3AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompA_S3AColumn), value, Me.dtIVA_088.CompA_S3AColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompCColumn), Me.dtIVA_088.CompCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompCColumn), value, Me.dtIVA_088.CompCColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompDColumn), Me.dtIVA_088.CompDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompDColumn), value, Me.dtIVA_088.CompDColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompEColumn), Me.dtIVA_088.CompEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompEColumn), value, Me.dtIVA_088.CompEColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompFColumn), Me.dtIVA_088.CompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompFColumn), value, Me.dtIVA_088.CompFColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompF_S1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompF_S1Column), Me.dtIVA_088.CompF_S1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompF_S1Column), value, Me.dtIVA_088.CompF_S1Column.ColumnName)
            End Set
        End Property
        
		Public Property CompF_S2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompF_S2Column), Me.dtIVA_088.CompF_S2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompF_S2Column), value, Me.dtIVA_088.CompF_S2Column.ColumnName)
            End Set
        End Property
        
		Public Property CompF_S6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompF_S6Column), Me.dtIVA_088.CompF_S6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompF_S6Column), value, Me.dtIVA_088.CompF_S6Column.ColumnName)
            End Set
        End Property
        
		Public Property CompH() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompHColumn), Me.dtIVA_088.CompHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompHColumn), value, Me.dtIVA_088.CompHColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompJColumn), Me.dtIVA_088.CompJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompJColumn), value, Me.dtIVA_088.CompJColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompK() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompKColumn), Me.dtIVA_088.CompKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompKColumn), value, Me.dtIVA_088.CompKColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompVM() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompVMColumn), Me.dtIVA_088.CompVMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompVMColumn), value, Me.dtIVA_088.CompVMColumn.ColumnName)
            End Set
        End Property
        
		Public Property CompVN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_088.CompVNColumn), Me.dtIVA_088.CompVNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_088.CompVNColumn), value, Me.dtIVA_088.CompVNColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
