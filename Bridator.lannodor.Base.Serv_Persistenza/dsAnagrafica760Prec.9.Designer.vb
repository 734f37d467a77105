Partial Public Class dsAnagrafica760Prec
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property M_OldCS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.M_OldCSColumn), Me.dt760_001.M_OldCSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCSColumn), value, Me.dt760_001.M_OldCSColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldIE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldIEColumn), Me.dt760_001.E_OldIEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldIEColumn), value, Me.dt760_001.E_OldIEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldAColumn), Me.dt760_001.E_OldAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldAColumn), value, Me.dt760_001.E_OldAColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldBColumn), Me.dt760_001.E_OldBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldBColumn), value, Me.dt760_001.E_OldBColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldCColumn), Me.dt760_001.E_OldCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldCColumn), value, Me.dt760_001.E_OldCColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldDColumn), Me.dt760_001.E_OldDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldDColumn), value, Me.dt760_001.E_OldDColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldEColumn), Me.dt760_001.E_OldEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldEColumn), value, Me.dt760_001.E_OldEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldF() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldFColumn), Me.dt760_001.E_OldFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldFColumn), value, Me.dt760_001.E_OldFColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldGColumn), Me.dt760_001.E_OldGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldGColumn), value, Me.dt760_001.E_OldGColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldHColumn), Me.dt760_001.E_OldHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldHColumn), value, Me.dt760_001.E_OldHColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldIColumn), Me.dt760_001.E_OldIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldIColumn), value, Me.dt760_001.E_OldIColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldK() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldKColumn), Me.dt760_001.E_OldKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldKColumn), value, Me.dt760_001.E_OldKColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldL() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldLColumn), Me.dt760_001.E_OldLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldLColumn), value, Me.dt760_001.E_OldLColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldMColumn), Me.dt760_001.E_OldMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldMColumn), value, Me.dt760_001.E_OldMColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldNColumn), Me.dt760_001.E_OldNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldNColumn), value, Me.dt760_001.E_OldNColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldPNColumn), Me.dt760_001.E_OldPNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldPNColumn), value, Me.dt760_001.E_OldPNColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldXColumn), Me.dt760_001.E_OldXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldXColumn), value, Me.dt760_001.E_OldXColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldOColumn), Me.dt760_001.E_OldOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldOColumn), value, Me.dt760_001.E_OldOColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldQColumn), Me.dt760_001.E_OldQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldQColumn), value, Me.dt760_001.E_OldQColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldZColumn), Me.dt760_001.E_OldZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldZColumn), value, Me.dt760_001.E_OldZColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldProOneri() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldProOneriColumn), Me.dt760_001.E_OldProOneriColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldProOneriColumn), value, Me.dt760_001.E_OldProOneriColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldTColumn), Me.dt760_001.E_OldTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldTColumn), value, Me.dt760_001.E_OldTColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldUColumn), Me.dt760_001.E_OldUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldUColumn), value, Me.dt760_001.E_OldUColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldWColumn), Me.dt760_001.E_OldWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldWColumn), value, Me.dt760_001.E_OldWColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldACColumn), Me.dt760_001.E_OldACColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldACColumn), value, Me.dt760_001.E_OldACColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldFCColumn), Me.dt760_001.E_OldFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldFCColumn), value, Me.dt760_001.E_OldFCColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldECColumn), Me.dt760_001.E_OldECColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldECColumn), value, Me.dt760_001.E_OldECColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldCEColumn), Me.dt760_001.E_OldCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldCEColumn), value, Me.dt760_001.E_OldCEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldCompColumn), Me.dt760_001.E_OldCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_001.E_OldCompColumn), value, Me.dt760_001.E_OldCompColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
