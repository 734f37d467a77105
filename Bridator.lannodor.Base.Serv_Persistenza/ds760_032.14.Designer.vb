Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property TR3VIRataTot_Ban_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), value, Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Ban_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Ban_19Column), Me.dt760_032.TR3VIRataTot_Ban_19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_Add_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), value, Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Add_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Add_20Column), Me.dt760_032.TR3IVRataTot_Add_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_Add_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_19Column), Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Add_19Column), value, Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_19Column), Me.dt760_032.TR3VRataTot_Add_19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VIRataTot_Add_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), value, Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Add_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Add_19Column), Me.dt760_032.TR3VIRataTot_Add_19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_Con_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), value, Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Con_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Con_20Column), Me.dt760_032.TR3IVRataTot_Con_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q09_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_5Column), Me.dt760_032.ImpSos20_Q09_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q09_5Column), value, Me.dt760_032.ImpSos20_Q09_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_5Column), Me.dt760_032.ImpSos20_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_5Column), Me.dt760_032.ImpSos20_Q14_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q14_5Column), value, Me.dt760_032.ImpSos20_Q14_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_5Column), Me.dt760_032.ImpSos20_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q92Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), value, Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_5Column), Me.dt760_032.ImpSos20_Q92Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q92Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), value, Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q92Sup_6Column), Me.dt760_032.ImpSos20_Q92Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q93Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), value, Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_5Column), Me.dt760_032.ImpSos20_Q93Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos20_Q93Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), value, Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos20_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q93Sup_6Column), Me.dt760_032.ImpSos20_Q93Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_20Column), Me.dt760_032.TR3VRataTot_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_20Column), value, Me.dt760_032.TR3VRataTot_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_20Column), Me.dt760_032.TR3VRataTot_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_Com_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_20Column), Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Com_20Column), value, Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_20Column), Me.dt760_032.TR3VRataTot_Com_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_InF_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_20Column), Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_InF_20Column), value, Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_InF_20Column), Me.dt760_032.TR3VRataTot_InF_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_SoF_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), value, Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_SoF_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_SoF_20Column), Me.dt760_032.TR3VRataTot_SoF_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3VRataTot_Add_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_20Column), Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Add_20Column), value, Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Add_20Column), Me.dt760_032.TR3VRataTot_Add_20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q09_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q09_4Column), Me.dt760_032.ImpSos21_Q09_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q09_4Column), value, Me.dt760_032.ImpSos21_Q09_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos21_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q09_4Column), Me.dt760_032.ImpSos21_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos21_Q09_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos21_Q09_5Column), Me.dt760_032.ImpSos21_Q09_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos21_Q09_5Column), value, Me.dt760_032.ImpSos21_Q09_5Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
