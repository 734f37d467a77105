Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S_CompAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompACColumn), Me.dt760_088.S_CompACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompACColumn), value, Me.dt760_088.S_CompACColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFCColumn), Me.dt760_088.S_CompFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompFCColumn), value, Me.dt760_088.S_CompFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTNColumn), Me.dt760_088.S_CompTNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTNColumn), value, Me.dt760_088.S_CompTNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompGN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGNColumn), Me.dt760_088.S_CompGNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompGNColumn), value, Me.dt760_088.S_CompGNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompGC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompGCColumn), Me.dt760_088.S_CompGCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompGCColumn), value, Me.dt760_088.S_CompGCColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompRJColumn), Me.dt760_088.S_CompRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompRJColumn), value, Me.dt760_088.S_CompRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCEColumn), Me.dt760_088.S_CompCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompCEColumn), value, Me.dt760_088.S_CompCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompNIColumn), Me.dt760_088.S_CompNIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompNIColumn), value, Me.dt760_088.S_CompNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompOS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOSColumn), Me.dt760_088.S_CompOSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOSColumn), value, Me.dt760_088.S_CompOSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompSColumn), Me.dt760_088.S_CompSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompSColumn), value, Me.dt760_088.S_CompSColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOPColumn), Me.dt760_088.S_CompOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOPColumn), value, Me.dt760_088.S_CompOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVOColumn), Me.dt760_088.S_CompVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompVOColumn), value, Me.dt760_088.S_CompVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDIColumn), Me.dt760_088.S_CompDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompDIColumn), value, Me.dt760_088.S_CompDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompAccontiColumn), Me.dt760_088.S_CompAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompAccontiColumn), value, Me.dt760_088.S_CompAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompCompColumn), Me.dt760_088.S_CompCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompCompColumn), value, Me.dt760_088.S_CompCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompECColumn), Me.dt760_088.S_CompECColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompECColumn), value, Me.dt760_088.S_CompECColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompDirCamColumn), Me.dt760_088.S_CompDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompDirCamColumn), value, Me.dt760_088.S_CompDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompSocNoOpColumn), Me.dt760_088.S_CompSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompSocNoOpColumn), value, Me.dt760_088.S_CompSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichIE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichIEColumn), Me.dt760_088.E_RichIEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichIEColumn), value, Me.dt760_088.E_RichIEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichAColumn), Me.dt760_088.E_RichAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichAColumn), value, Me.dt760_088.E_RichAColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichBColumn), Me.dt760_088.E_RichBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichBColumn), value, Me.dt760_088.E_RichBColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichCColumn), Me.dt760_088.E_RichCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichCColumn), value, Me.dt760_088.E_RichCColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichDColumn), Me.dt760_088.E_RichDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichDColumn), value, Me.dt760_088.E_RichDColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichEColumn), Me.dt760_088.E_RichEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichEColumn), value, Me.dt760_088.E_RichEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichFColumn), Me.dt760_088.E_RichFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichFColumn), value, Me.dt760_088.E_RichFColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichGColumn), Me.dt760_088.E_RichGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichGColumn), value, Me.dt760_088.E_RichGColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichTRColumn), Me.dt760_088.E_RichTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichTRColumn), value, Me.dt760_088.E_RichTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichOPColumn), Me.dt760_088.E_RichOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichOPColumn), value, Me.dt760_088.E_RichOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichHColumn), Me.dt760_088.E_RichHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichHColumn), value, Me.dt760_088.E_RichHColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichIColumn), Me.dt760_088.E_RichIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichIColumn), value, Me.dt760_088.E_RichIColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_RichK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichKColumn), Me.dt760_088.E_RichKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_RichKColumn), value, Me.dt760_088.E_RichKColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
