Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_088
    Inherits DataSetBase
#Region " _760_088Row "

    Partial Public Class _760_088Row
        Inherits DataRowBase

        Public Property E_RichL() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichLColumn), dt760_088.E_RichLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichLColumn), Value, dt760_088.E_RichLColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichM() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichMColumn), dt760_088.E_RichMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichMColumn), Value, dt760_088.E_RichMColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichN() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichNColumn), dt760_088.E_RichNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichNColumn), Value, dt760_088.E_RichNColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichPN() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichPNColumn), dt760_088.E_RichPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichPNColumn), Value, dt760_088.E_RichPNColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichX() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichXColumn), dt760_088.E_RichXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichXColumn), Value, dt760_088.E_RichXColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichO() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichOColumn), dt760_088.E_RichOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichOColumn), Value, dt760_088.E_RichOColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichQ() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichQColumn), dt760_088.E_RichQColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichQColumn), Value, dt760_088.E_RichQColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichZ() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichZColumn), dt760_088.E_RichZColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichZColumn), Value, dt760_088.E_RichZColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichProOneri() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichProOneriColumn), dt760_088.E_RichProOneriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichProOneriColumn), Value, dt760_088.E_RichProOneriColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichT() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichTColumn), dt760_088.E_RichTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichTColumn), Value, dt760_088.E_RichTColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichU() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichUColumn), dt760_088.E_RichUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichUColumn), Value, dt760_088.E_RichUColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichW() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichWColumn), dt760_088.E_RichWColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichWColumn), Value, dt760_088.E_RichWColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichAC() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichACColumn), dt760_088.E_RichACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichACColumn), Value, dt760_088.E_RichACColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichFC() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichFCColumn), dt760_088.E_RichFCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichFCColumn), Value, dt760_088.E_RichFCColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichCE() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichCEColumn), dt760_088.E_RichCEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichCEColumn), Value, dt760_088.E_RichCEColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichComp() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichCompColumn), dt760_088.E_RichCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichCompColumn), Value, dt760_088.E_RichCompColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichVO() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichVOColumn), dt760_088.E_RichVOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichVOColumn), Value, dt760_088.E_RichVOColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichDI() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichDIColumn), dt760_088.E_RichDIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichDIColumn), Value, dt760_088.E_RichDIColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichAcconti() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichAccontiColumn), dt760_088.E_RichAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichAccontiColumn), Value, dt760_088.E_RichAccontiColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichDirCam() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichDirCamColumn), dt760_088.E_RichDirCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichDirCamColumn), Value, dt760_088.E_RichDirCamColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_RichSocNoOpColumn), dt760_088.E_RichSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_RichSocNoOpColumn), Value, dt760_088.E_RichSocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompIE() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompIEColumn), dt760_088.E_CompIEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompIEColumn), Value, dt760_088.E_CompIEColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompA() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompAColumn), dt760_088.E_CompAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompAColumn), Value, dt760_088.E_CompAColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompB() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompBColumn), dt760_088.E_CompBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompBColumn), Value, dt760_088.E_CompBColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompC() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompCColumn), dt760_088.E_CompCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompCColumn), Value, dt760_088.E_CompCColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompD() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompDColumn), dt760_088.E_CompDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompDColumn), Value, dt760_088.E_CompDColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompE() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompEColumn), dt760_088.E_CompEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompEColumn), Value, dt760_088.E_CompEColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompF() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompFColumn), dt760_088.E_CompFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompFColumn), Value, dt760_088.E_CompFColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompG() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompGColumn), dt760_088.E_CompGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompGColumn), Value, dt760_088.E_CompGColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompTR() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompTRColumn), dt760_088.E_CompTRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompTRColumn), Value, dt760_088.E_CompTRColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompOP() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.E_CompOPColumn), dt760_088.E_CompOPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.E_CompOPColumn), Value, dt760_088.E_CompOPColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
