Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        Public Property TR3IIIRataTot_Com_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_21Column), Me.dt760_032.TR3IIIRataTot_Com_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_Com_21Column), value, Me.dt760_032.TR3IIIRataTot_Com_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Com_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_21Column), Me.dt760_032.TR3IIIRataTot_Com_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IIIRataTot_Ban_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Ban_21Column), Me.dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_Ban_21Column), value, Me.dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Ban_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Ban_21Column), Me.dt760_032.TR3IIIRataTot_Ban_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IIIRataTot_Add_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Add_21Column), Me.dt760_032.TR3IIIRataTot_Add_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_Add_21Column), value, Me.dt760_032.TR3IIIRataTot_Add_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Add_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Add_21Column), Me.dt760_032.TR3IIIRataTot_Add_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IIIRataTot_Soc_21() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Soc_21Column), Me.dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IIIRataTot_Soc_21Column), value, Me.dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Soc_21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Soc_21Column), Me.dt760_032.TR3IIIRataTot_Soc_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RT105IIIRata_21_Giu() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RT105IIIRata_21_GiuColumn), Me.dt760_032.RT105IIIRata_21_GiuColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.RT105IIIRata_21_GiuColumn), value, Me.dt760_032.RT105IIIRata_21_GiuColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RT105IIIRata_21_Giu(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RT105IIIRata_21_GiuColumn), Me.dt760_032.RT105IIIRata_21_GiuColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RT105IIIRata_21_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RT105IIIRata_21_NovColumn), Me.dt760_032.RT105IIIRata_21_NovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.RT105IIIRata_21_NovColumn), value, Me.dt760_032.RT105IIIRata_21_NovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RT105IIIRata_21_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.RT105IIIRata_21_NovColumn), Me.dt760_032.RT105IIIRata_21_NovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_Q09_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_4Column), Me.dt760_032.ImpSos20_Q09_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q09_4Column), value, Me.dt760_032.ImpSos20_Q09_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q09_4Column), Me.dt760_032.ImpSos20_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos20_Q14_4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_4Column), Me.dt760_032.ImpSos20_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos20_Q14_4Column), value, Me.dt760_032.ImpSos20_Q14_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos20_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos20_Q14_4Column), Me.dt760_032.ImpSos20_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos19_Q09_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_Q09_5Column), Me.dt760_032.ImpSos19_Q09_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos19_Q09_5Column), value, Me.dt760_032.ImpSos19_Q09_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos19_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_Q09_5Column), Me.dt760_032.ImpSos19_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos19_Q14_5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_Q14_5Column), Me.dt760_032.ImpSos19_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSos19_Q14_5Column), value, Me.dt760_032.ImpSos19_Q14_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos19_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos19_Q14_5Column), Me.dt760_032.ImpSos19_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_20Column), Me.dt760_032.TR3IVRataTot_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_20Column), value, Me.dt760_032.TR3IVRataTot_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_20Column), Me.dt760_032.TR3IVRataTot_20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_19Column), Me.dt760_032.TR3VRataTot_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_19Column), value, Me.dt760_032.TR3VRataTot_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_19Column), Me.dt760_032.TR3VRataTot_19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VIRataTot_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_19Column), Me.dt760_032.TR3VIRataTot_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_19Column), value, Me.dt760_032.TR3VIRataTot_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VIRataTot_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_19Column), Me.dt760_032.TR3VIRataTot_19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_Com_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_20Column), Me.dt760_032.TR3IVRataTot_Com_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Com_20Column), value, Me.dt760_032.TR3IVRataTot_Com_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Com_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_20Column), Me.dt760_032.TR3IVRataTot_Com_20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_Com_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_19Column), Me.dt760_032.TR3VRataTot_Com_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VRataTot_Com_19Column), value, Me.dt760_032.TR3VRataTot_Com_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Com_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VRataTot_Com_19Column), Me.dt760_032.TR3VRataTot_Com_19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VIRataTot_Com_19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Com_19Column), Me.dt760_032.TR3VIRataTot_Com_19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3VIRataTot_Com_19Column), value, Me.dt760_032.TR3VIRataTot_Com_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VIRataTot_Com_19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3VIRataTot_Com_19Column), Me.dt760_032.TR3VIRataTot_Com_19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_Ban_20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Ban_20Column), Me.dt760_032.TR3IVRataTot_Ban_20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TR3IVRataTot_Ban_20Column), value, Me.dt760_032.TR3IVRataTot_Ban_20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Ban_20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Ban_20Column), Me.dt760_032.TR3IVRataTot_Ban_20Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
