Partial Public Class dsAnagrafica760Prec
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property S_OldV() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldVColumn), Me.dt760_001.S_OldVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldVColumn), value, Me.dt760_001.S_OldVColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldZColumn), Me.dt760_001.S_OldZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldZColumn), value, Me.dt760_001.S_OldZColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldTer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldTerColumn), Me.dt760_001.S_OldTerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldTerColumn), value, Me.dt760_001.S_OldTerColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldFab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldFabColumn), Me.dt760_001.S_OldFabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldFabColumn), value, Me.dt760_001.S_OldFabColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldACColumn), Me.dt760_001.S_OldACColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldACColumn), value, Me.dt760_001.S_OldACColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldFCColumn), Me.dt760_001.S_OldFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldFCColumn), value, Me.dt760_001.S_OldFCColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldECColumn), Me.dt760_001.S_OldECColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldECColumn), value, Me.dt760_001.S_OldECColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldTN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldTNColumn), Me.dt760_001.S_OldTNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldTNColumn), value, Me.dt760_001.S_OldTNColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldGN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldGNColumn), Me.dt760_001.S_OldGNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldGNColumn), value, Me.dt760_001.S_OldGNColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldGC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldGCColumn), Me.dt760_001.S_OldGCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldGCColumn), value, Me.dt760_001.S_OldGCColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldRJColumn), Me.dt760_001.S_OldRJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldRJColumn), value, Me.dt760_001.S_OldRJColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldCEColumn), Me.dt760_001.S_OldCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldCEColumn), value, Me.dt760_001.S_OldCEColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldNIColumn), Me.dt760_001.S_OldNIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldNIColumn), value, Me.dt760_001.S_OldNIColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldOS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldOSColumn), Me.dt760_001.S_OldOSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldOSColumn), value, Me.dt760_001.S_OldOSColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldSColumn), Me.dt760_001.S_OldSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldSColumn), value, Me.dt760_001.S_OldSColumn.ColumnName)

            End Set
        End Property

        Public Property S_OldSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.S_OldSocNoOpColumn), Me.dt760_001.S_OldSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.S_OldSocNoOpColumn), value, Me.dt760_001.S_OldSocNoOpColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldNF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldNFColumn), Me.dt760_001.M_OldNFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNFColumn), value, Me.dt760_001.M_OldNFColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldNX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldNXColumn), Me.dt760_001.M_OldNXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNXColumn), value, Me.dt760_001.M_OldNXColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldNR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldNRColumn), Me.dt760_001.M_OldNRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNRColumn), value, Me.dt760_001.M_OldNRColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldNE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldNEColumn), Me.dt760_001.M_OldNEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNEColumn), value, Me.dt760_001.M_OldNEColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldNC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldNCColumn), Me.dt760_001.M_OldNCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNCColumn), value, Me.dt760_001.M_OldNCColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldMF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldMFColumn), Me.dt760_001.M_OldMFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMFColumn), value, Me.dt760_001.M_OldMFColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldMX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldMXColumn), Me.dt760_001.M_OldMXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMXColumn), value, Me.dt760_001.M_OldMXColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldMR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldMRColumn), Me.dt760_001.M_OldMRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMRColumn), value, Me.dt760_001.M_OldMRColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldME() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldMEColumn), Me.dt760_001.M_OldMEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMEColumn), value, Me.dt760_001.M_OldMEColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldMC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldMCColumn), Me.dt760_001.M_OldMCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMCColumn), value, Me.dt760_001.M_OldMCColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldCC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldCCColumn), Me.dt760_001.M_OldCCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCCColumn), value, Me.dt760_001.M_OldCCColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldCN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldCNColumn), Me.dt760_001.M_OldCNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCNColumn), value, Me.dt760_001.M_OldCNColumn.ColumnName)

            End Set
        End Property

        Public Property M_OldCK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldCKColumn), Me.dt760_001.M_OldCKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCKColumn), value, Me.dt760_001.M_OldCKColumn.ColumnName)

            End Set
        End Property
    End Class

End Class
