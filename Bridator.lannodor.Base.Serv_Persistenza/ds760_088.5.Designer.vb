Option Strict Off
Option Explicit On

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Public Partial Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S_RichRJ() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichRJColumn), r.dt760_088.S_RichRJColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichRJColumn), Value, r.dt760_088.S_RichRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichCE() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichCEColumn), r.dt760_088.S_RichCEColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichCEColumn), Value, r.dt760_088.S_RichCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichNI() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichNIColumn), r.dt760_088.S_RichNIColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichNIColumn), Value, r.dt760_088.S_RichNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichOP() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichOPColumn), r.dt760_088.S_RichOPColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichOPColumn), Value, r.dt760_088.S_RichOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichVO() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichVOColumn), r.dt760_088.S_RichVOColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichVOColumn), Value, r.dt760_088.S_RichVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichDI() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichDIColumn), r.dt760_088.S_RichDIColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichDIColumn), Value, r.dt760_088.S_RichDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichAcconti() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichAccontiColumn), r.dt760_088.S_RichAccontiColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichAccontiColumn), Value, r.dt760_088.S_RichAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichDirCam() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichDirCamColumn), r.dt760_088.S_RichDirCamColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichDirCamColumn), Value, r.dt760_088.S_RichDirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_RichSocNoOp() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_RichSocNoOpColumn), r.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_RichSocNoOpColumn), Value, r.dt760_088.S_RichSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompIC() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompICColumn), r.dt760_088.S_CompICColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompICColumn), Value, r.dt760_088.S_CompICColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompF() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompFColumn), r.dt760_088.S_CompFColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompFColumn), Value, r.dt760_088.S_CompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompA() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompAColumn), r.dt760_088.S_CompAColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompAColumn), Value, r.dt760_088.S_CompAColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompB() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompBColumn), r.dt760_088.S_CompBColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompBColumn), Value, r.dt760_088.S_CompBColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompH() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompHColumn), r.dt760_088.S_CompHColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompHColumn), Value, r.dt760_088.S_CompHColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompL() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompLColumn), r.dt760_088.S_CompLColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompLColumn), Value, r.dt760_088.S_CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompT() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompTColumn), r.dt760_088.S_CompTColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompTColumn), Value, r.dt760_088.S_CompTColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompTR() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompTRColumn), r.dt760_088.S_CompTRColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompTRColumn), Value, r.dt760_088.S_CompTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompI() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompIColumn), r.dt760_088.S_CompIColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompIColumn), Value, r.dt760_088.S_CompIColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompI_2() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompI_2Column), r.dt760_088.S_CompI_2Column.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompI_2Column), Value, r.dt760_088.S_CompI_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompK() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompKColumn), r.dt760_088.S_CompKColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompKColumn), Value, r.dt760_088.S_CompKColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompM() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompMColumn), r.dt760_088.S_CompMColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompMColumn), Value, r.dt760_088.S_CompMColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompN() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompNColumn), r.dt760_088.S_CompNColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompNColumn), Value, r.dt760_088.S_CompNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompPN() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompPNColumn), r.dt760_088.S_CompPNColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompPNColumn), Value, r.dt760_088.S_CompPNColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompX() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompXColumn), r.dt760_088.S_CompXColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompXColumn), Value, r.dt760_088.S_CompXColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompO() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompOColumn), r.dt760_088.S_CompOColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompOColumn), Value, r.dt760_088.S_CompOColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompO_2() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompO_2Column), r.dt760_088.S_CompO_2Column.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompO_2Column), Value, r.dt760_088.S_CompO_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompQ() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompQColumn), r.dt760_088.S_CompQColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompQColumn), Value, r.dt760_088.S_CompQColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompU() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompUColumn), r.dt760_088.S_CompUColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompUColumn), Value, r.dt760_088.S_CompUColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompV() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompVColumn), r.dt760_088.S_CompVColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompVColumn), Value, r.dt760_088.S_CompVColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_CompV_2() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompV_2Column), r.dt760_088.S_CompV_2Column.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompV_2Column), Value, r.dt760_088.S_CompV_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_CompZ() As String
            Get
                Dim r As _760_088Row = Me
                Return r.GetFieldString(r(r.dt760_088.S_CompZColumn), r.dt760_088.S_CompZColumn.ColumnName)
            End Get
            Set
                Dim r As _760_088Row = Me
                r.SetField(r(r.dt760_088.S_CompZColumn), Value, r.dt760_088.S_CompZColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
