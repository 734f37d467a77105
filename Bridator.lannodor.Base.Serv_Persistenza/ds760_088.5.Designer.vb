Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Public Partial Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S_RichRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichRJColumn), Me.dt760_088.S_RichRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichRJColumn), Value, Me.dt760_088.S_RichRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichCEColumn), Me.dt760_088.S_RichCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichCEColumn), Value, Me.dt760_088.S_RichCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichNIColumn), Me.dt760_088.S_RichNIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichNIColumn), Value, Me.dt760_088.S_RichNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichOPColumn), Me.dt760_088.S_RichOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichOPColumn), Value, Me.dt760_088.S_RichOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichVOColumn), Me.dt760_088.S_RichVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichVOColumn), Value, Me.dt760_088.S_RichVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichDIColumn), Me.dt760_088.S_RichDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichDIColumn), Value, Me.dt760_088.S_RichDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichAcconti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichAccontiColumn), Me.dt760_088.S_RichAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichAccontiColumn), Value, Me.dt760_088.S_RichAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichDirCamColumn), Me.dt760_088.S_RichDirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichDirCamColumn), Value, Me.dt760_088.S_RichDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_RichSocNoOpColumn), Me.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_RichSocNoOpColumn), Value, Me.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompIC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompICColumn), Me.dt760_088.S_CompICColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompICColumn), Value, Me.dt760_088.S_CompICColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompFColumn), Me.dt760_088.S_CompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompFColumn), Value, Me.dt760_088.S_CompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompAColumn), Me.dt760_088.S_CompAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompAColumn), Value, Me.dt760_088.S_CompAColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompBColumn), Me.dt760_088.S_CompBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompBColumn), Value, Me.dt760_088.S_CompBColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompHColumn), Me.dt760_088.S_CompHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompHColumn), Value, Me.dt760_088.S_CompHColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompLColumn), Me.dt760_088.S_CompLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompLColumn), Value, Me.dt760_088.S_CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTColumn), Me.dt760_088.S_CompTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTColumn), Value, Me.dt760_088.S_CompTColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompTRColumn), Me.dt760_088.S_CompTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompTRColumn), Value, Me.dt760_088.S_CompTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompIColumn), Me.dt760_088.S_CompIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompIColumn), Value, Me.dt760_088.S_CompIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompI_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompI_2Column), Me.dt760_088.S_CompI_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompI_2Column), Value, Me.dt760_088.S_CompI_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompKColumn), Me.dt760_088.S_CompKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompKColumn), Value, Me.dt760_088.S_CompKColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompMColumn), Me.dt760_088.S_CompMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompMColumn), Value, Me.dt760_088.S_CompMColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompNColumn), Me.dt760_088.S_CompNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompNColumn), Value, Me.dt760_088.S_CompNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompPNColumn), Me.dt760_088.S_CompPNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompPNColumn), Value, Me.dt760_088.S_CompPNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompXColumn), Me.dt760_088.S_CompXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompXColumn), Value, Me.dt760_088.S_CompXColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompOColumn), Me.dt760_088.S_CompOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompOColumn), Value, Me.dt760_088.S_CompOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompO_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompO_2Column), Me.dt760_088.S_CompO_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompO_2Column), Value, Me.dt760_088.S_CompO_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompQColumn), Me.dt760_088.S_CompQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompQColumn), Value, Me.dt760_088.S_CompQColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompUColumn), Me.dt760_088.S_CompUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompUColumn), Value, Me.dt760_088.S_CompUColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompV() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompVColumn), Me.dt760_088.S_CompVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompVColumn), Value, Me.dt760_088.S_CompVColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompV_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompV_2Column), Me.dt760_088.S_CompV_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompV_2Column), Value, Me.dt760_088.S_CompV_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.S_CompZColumn), Me.dt760_088.S_CompZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.S_CompZColumn), Value, Me.dt760_088.S_CompZColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
