Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property E_CompC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCColumn), Me.dt760_088.E_CompCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCColumn), value, Me.dt760_088.E_CompCColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompDColumn), Me.dt760_088.E_CompDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompDColumn), value, Me.dt760_088.E_CompDColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompEColumn), Me.dt760_088.E_CompEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompEColumn), value, Me.dt760_088.E_CompEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompFColumn), Me.dt760_088.E_CompFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompFColumn), value, Me.dt760_088.E_CompFColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompGColumn), Me.dt760_088.E_CompGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompGColumn), value, Me.dt760_088.E_CompGColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompTRColumn), Me.dt760_088.E_CompTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompTRColumn), value, Me.dt760_088.E_CompTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompOP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompOPColumn), Me.dt760_088.E_CompOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompOPColumn), value, Me.dt760_088.E_CompOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompHColumn), Me.dt760_088.E_CompHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompHColumn), value, Me.dt760_088.E_CompHColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIColumn), Me.dt760_088.E_CompIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIColumn), value, Me.dt760_088.E_CompIColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompKColumn), Me.dt760_088.E_CompKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompKColumn), value, Me.dt760_088.E_CompKColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompLColumn), Me.dt760_088.E_CompLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompLColumn), value, Me.dt760_088.E_CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompMColumn), Me.dt760_088.E_CompMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompMColumn), value, Me.dt760_088.E_CompMColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompNColumn), Me.dt760_088.E_CompNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompNColumn), value, Me.dt760_088.E_CompNColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompPNColumn), Me.dt760_088.E_CompPNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompPNColumn), value, Me.dt760_088.E_CompPNColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompXColumn), Me.dt760_088.E_CompXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompXColumn), value, Me.dt760_088.E_CompXColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompOColumn), Me.dt760_088.E_CompOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompOColumn), value, Me.dt760_088.E_CompOColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompQColumn), Me.dt760_088.E_CompQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompQColumn), value, Me.dt760_088.E_CompQColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompZColumn), Me.dt760_088.E_CompZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompZColumn), value, Me.dt760_088.E_CompZColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompProOneri() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompProOneriColumn), Me.dt760_088.E_CompProOneriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompProOneriColumn), value, Me.dt760_088.E_CompProOneriColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompTColumn), Me.dt760_088.E_CompTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompTColumn), value, Me.dt760_088.E_CompTColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompUColumn), Me.dt760_088.E_CompUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompUColumn), value, Me.dt760_088.E_CompUColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompWColumn), Me.dt760_088.E_CompWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompWColumn), value, Me.dt760_088.E_CompWColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompACColumn), Me.dt760_088.E_CompACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompACColumn), value, Me.dt760_088.E_CompACColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompFCColumn), Me.dt760_088.E_CompFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompFCColumn), value, Me.dt760_088.E_CompFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCEColumn), Me.dt760_088.E_CompCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCEColumn), value, Me.dt760_088.E_CompCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCompColumn), Me.dt760_088.E_CompCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCompColumn), value, Me.dt760_088.E_CompCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompSColumn), Me.dt760_088.E_CompSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompSColumn), value, Me.dt760_088.E_CompSColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIKFunz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIKFunzColumn), Me.dt760_088.E_CompIKFunzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIKFunzColumn), value, Me.dt760_088.E_CompIKFunzColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompVOColumn), Me.dt760_088.E_CompVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompVOColumn), value, Me.dt760_088.E_CompVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompDIColumn), Me.dt760_088.E_CompDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompDIColumn), value, Me.dt760_088.E_CompDIColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
