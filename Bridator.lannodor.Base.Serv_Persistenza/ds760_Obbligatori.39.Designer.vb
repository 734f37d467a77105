Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        Public Property ImpSos22_Q60_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q60_2Column), dt760_032.ImpSos22_Q60_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q60_2Column), value, dt760_032.ImpSos22_Q60_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q60_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q60_2Column), dt760_032.ImpSos22_Q60_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q61_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q61_2Column), dt760_032.ImpSos22_Q61_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q61_2Column), value, dt760_032.ImpSos22_Q61_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q61_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q61_2Column), dt760_032.ImpSos22_Q61_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q92Sup_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_3Column), dt760_032.ImpSos22_Q92Sup_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q92Sup_3Column), value, dt760_032.ImpSos22_Q92Sup_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_3Column), dt760_032.ImpSos22_Q92Sup_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q92Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_4Column), dt760_032.ImpSos22_Q92Sup_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q92Sup_4Column), value, dt760_032.ImpSos22_Q92Sup_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_4Column), dt760_032.ImpSos22_Q92Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q92Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_5Column), dt760_032.ImpSos22_Q92Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q92Sup_5Column), value, dt760_032.ImpSos22_Q92Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_5Column), dt760_032.ImpSos22_Q92Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q92Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_6Column), dt760_032.ImpSos22_Q92Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q92Sup_6Column), value, dt760_032.ImpSos22_Q92Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q92Sup_6Column), dt760_032.ImpSos22_Q92Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q93Sup_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_3Column), dt760_032.ImpSos22_Q93Sup_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q93Sup_3Column), value, dt760_032.ImpSos22_Q93Sup_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_3Column), dt760_032.ImpSos22_Q93Sup_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q93Sup_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_4Column), dt760_032.ImpSos22_Q93Sup_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q93Sup_4Column), value, dt760_032.ImpSos22_Q93Sup_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_4Column), dt760_032.ImpSos22_Q93Sup_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q93Sup_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_5Column), dt760_032.ImpSos22_Q93Sup_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q93Sup_5Column), value, dt760_032.ImpSos22_Q93Sup_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_5Column), dt760_032.ImpSos22_Q93Sup_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_Q93Sup_6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_6Column), dt760_032.ImpSos22_Q93Sup_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_Q93Sup_6Column), value, dt760_032.ImpSos22_Q93Sup_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_Q93Sup_6Column), dt760_032.ImpSos22_Q93Sup_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110IIIRata_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IIIRata_22Column), dt760_032.Q110IIIRata_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110IIIRata_22Column), value, dt760_032.Q110IIIRata_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110IIIRata_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IIIRata_22Column), dt760_032.Q110IIIRata_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110IVRata_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IVRata_22Column), dt760_032.Q110IVRata_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110IVRata_22Column), value, dt760_032.Q110IVRata_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110IVRata_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110IVRata_22Column), dt760_032.Q110IVRata_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110VRata_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VRata_22Column), dt760_032.Q110VRata_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110VRata_22Column), value, dt760_032.Q110VRata_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110VRata_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VRata_22Column), dt760_032.Q110VRata_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q110VIRata_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VIRata_22Column), dt760_032.Q110VIRata_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Q110VIRata_22Column), value, dt760_032.Q110VIRata_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q110VIRata_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Q110VIRata_22Column), dt760_032.Q110VIRata_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos22_MIII_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_MIII_2_2Column), dt760_032.ImpSos22_MIII_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos22_MIII_2_2Column), value, dt760_032.ImpSos22_MIII_2_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos22_MIII_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos22_MIII_2_2Column), dt760_032.ImpSos22_MIII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IIIRataTot_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_22Column), dt760_032.TR3IIIRataTot_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_22Column), value, dt760_032.TR3IIIRataTot_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_22Column), dt760_032.TR3IIIRataTot_22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR3IVRataTot_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_22Column), dt760_032.TR3IVRataTot_22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_22Column), value, dt760_032.TR3IVRataTot_22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR3IVRataTot_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_22Column), dt760_032.TR3IVRataTot_22Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
