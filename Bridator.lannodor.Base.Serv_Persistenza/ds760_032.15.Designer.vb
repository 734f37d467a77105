Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property ImpSos21_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q09_5Column), Me.dt760_032.ImpSos21_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q14_4Column), Me.dt760_032.ImpSos21_Q14_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q14_4Column), value, Me.dt760_032.ImpSos21_Q14_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q14_4Column), Me.dt760_032.ImpSos21_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q14_5Column), Me.dt760_032.ImpSos21_Q14_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q14_5Column), value, Me.dt760_032.ImpSos21_Q14_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q14_5Column), Me.dt760_032.ImpSos21_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q92Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_4Column), Me.dt760_032.ImpSos21_Q92Sup_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q92Sup_4Column), value, Me.dt760_032.ImpSos21_Q92Sup_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_4Column), Me.dt760_032.ImpSos21_Q92Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q92Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_5Column), Me.dt760_032.ImpSos21_Q92Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q92Sup_5Column), value, Me.dt760_032.ImpSos21_Q92Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_5Column), Me.dt760_032.ImpSos21_Q92Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q92Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_6Column), Me.dt760_032.ImpSos21_Q92Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q92Sup_6Column), value, Me.dt760_032.ImpSos21_Q92Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q92Sup_6Column), Me.dt760_032.ImpSos21_Q92Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q93Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_4Column), Me.dt760_032.ImpSos21_Q93Sup_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q93Sup_4Column), value, Me.dt760_032.ImpSos21_Q93Sup_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_4Column), Me.dt760_032.ImpSos21_Q93Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q93Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_5Column), Me.dt760_032.ImpSos21_Q93Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q93Sup_5Column), value, Me.dt760_032.ImpSos21_Q93Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_5Column), Me.dt760_032.ImpSos21_Q93Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q93Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_6Column), Me.dt760_032.ImpSos21_Q93Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q93Sup_6Column), value, Me.dt760_032.ImpSos21_Q93Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q93Sup_6Column), Me.dt760_032.ImpSos21_Q93Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110IVRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IVRata_21Column), Me.dt760_032.Q110IVRata_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110IVRata_21Column), value, Me.dt760_032.Q110IVRata_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110IVRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IVRata_21Column), Me.dt760_032.Q110IVRata_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110VRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VRata_21Column), Me.dt760_032.Q110VRata_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110VRata_21Column), value, Me.dt760_032.Q110VRata_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110VRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VRata_21Column), Me.dt760_032.Q110VRata_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110VIRata_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VIRata_21Column), Me.dt760_032.Q110VIRata_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110VIRata_21Column), value, Me.dt760_032.Q110VIRata_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110VIRata_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VIRata_21Column), Me.dt760_032.Q110VIRata_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_21Column), Me.dt760_032.TR3IVRataTot_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_21Column), value, Me.dt760_032.TR3IVRataTot_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_21Column), Me.dt760_032.TR3IVRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_21Column), Me.dt760_032.TR3VRataTot_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_21Column), value, Me.dt760_032.TR3VRataTot_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_21Column), Me.dt760_032.TR3VRataTot_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_Com_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_21Column), Me.dt760_032.TR3IVRataTot_Com_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Com_21Column), value, Me.dt760_032.TR3IVRataTot_Com_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_21Column), Me.dt760_032.TR3IVRataTot_Com_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_Com_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_21Column), Me.dt760_032.TR3VRataTot_Com_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Com_21Column), value, Me.dt760_032.TR3VRataTot_Com_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_21Column), Me.dt760_032.TR3VRataTot_Com_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_InF_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_InF_21Column), Me.dt760_032.TR3IVRataTot_InF_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_InF_21Column), value, Me.dt760_032.TR3IVRataTot_InF_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_InF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_InF_21Column), Me.dt760_032.TR3IVRataTot_InF_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_InF_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_21Column), Me.dt760_032.TR3VRataTot_InF_21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_InF_21Column), value, Me.dt760_032.TR3VRataTot_InF_21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_21Column), Me.dt760_032.TR3VRataTot_InF_21Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
