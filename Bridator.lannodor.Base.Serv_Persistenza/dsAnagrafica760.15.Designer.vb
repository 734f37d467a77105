Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        Public Property E_CompAcconti() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompAccontiColumn), dt760_088.E_CompAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompAccontiColumn), Value, dt760_088.E_CompAccontiColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompEC() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompECColumn), dt760_088.E_CompECColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompECColumn), Value, dt760_088.E_CompECColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompDirCam() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompDirCamColumn), dt760_088.E_CompDirCamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompDirCamColumn), Value, dt760_088.E_CompDirCamColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompSocNoOp() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompSocNoOpColumn), dt760_088.E_CompSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.E_CompSocNoOpColumn), Value, dt760_088.E_CompSocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNF() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichNFColumn), dt760_088.M_RichNFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichNFColumn), Value, dt760_088.M_RichNFColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNX() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichNXColumn), dt760_088.M_RichNXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichNXColumn), Value, dt760_088.M_RichNXColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNR() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichNRColumn), dt760_088.M_RichNRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichNRColumn), Value, dt760_088.M_RichNRColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNE() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichNEColumn), dt760_088.M_RichNEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichNEColumn), Value, dt760_088.M_RichNEColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichNC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichNCColumn), dt760_088.M_RichNCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichNCColumn), Value, dt760_088.M_RichNCColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichMF() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichMFColumn), dt760_088.M_RichMFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichMFColumn), Value, dt760_088.M_RichMFColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichMX() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichMXColumn), dt760_088.M_RichMXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichMXColumn), Value, dt760_088.M_RichMXColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichMR() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichMRColumn), dt760_088.M_RichMRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichMRColumn), Value, dt760_088.M_RichMRColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichME() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichMEColumn), dt760_088.M_RichMEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichMEColumn), Value, dt760_088.M_RichMEColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichMC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichMCColumn), dt760_088.M_RichMCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichMCColumn), Value, dt760_088.M_RichMCColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichCC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichCCColumn), dt760_088.M_RichCCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichCCColumn), Value, dt760_088.M_RichCCColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichCN() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichCNColumn), dt760_088.M_RichCNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichCNColumn), Value, dt760_088.M_RichCNColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichCK() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichCKColumn), dt760_088.M_RichCKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichCKColumn), Value, dt760_088.M_RichCKColumn.ColumnName)
            End Set
        End Property

        Public Property M_RichCS() As String
            Get
                Return GetFieldString(Me(dt760_088.M_RichCSColumn), dt760_088.M_RichCSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_RichCSColumn), Value, dt760_088.M_RichCSColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNF() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNFColumn), dt760_088.M_CompNFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompNFColumn), Value, dt760_088.M_CompNFColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNX() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNXColumn), dt760_088.M_CompNXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompNXColumn), Value, dt760_088.M_CompNXColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNR() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNRColumn), dt760_088.M_CompNRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompNRColumn), Value, dt760_088.M_CompNRColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNE() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNEColumn), dt760_088.M_CompNEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompNEColumn), Value, dt760_088.M_CompNEColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompNC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompNCColumn), dt760_088.M_CompNCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompNCColumn), Value, dt760_088.M_CompNCColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMF() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMFColumn), dt760_088.M_CompMFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompMFColumn), Value, dt760_088.M_CompMFColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMX() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMXColumn), dt760_088.M_CompMXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompMXColumn), Value, dt760_088.M_CompMXColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMR() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMRColumn), dt760_088.M_CompMRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompMRColumn), Value, dt760_088.M_CompMRColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompME() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMEColumn), dt760_088.M_CompMEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompMEColumn), Value, dt760_088.M_CompMEColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompMC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompMCColumn), dt760_088.M_CompMCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompMCColumn), Value, dt760_088.M_CompMCColumn.ColumnName)
            End Set
        End Property

        Public Property M_CompCC() As String
            Get
                Return GetFieldString(Me(dt760_088.M_CompCCColumn), dt760_088.M_CompCCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.M_CompCCColumn), Value, dt760_088.M_CompCCColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
