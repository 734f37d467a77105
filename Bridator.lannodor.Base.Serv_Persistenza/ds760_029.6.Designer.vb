Option Strict Off
Option Explicit On

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N14SportBonus_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SportBonus_IresColumn), dt760_029.N14SportBonus_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14SportBonus_IresColumn), value, dt760_029.N14SportBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SportBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SportBonus_IresColumn), dt760_029.N14SportBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14BonificaAmb_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14BonificaAmb_IresColumn), dt760_029.N14BonificaAmb_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14BonificaAmb_IresColumn), value, dt760_029.N14BonificaAmb_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14BonificaAmb_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14BonificaAmb_IresColumn), dt760_029.N14BonificaAmb_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AlloggiSoc_IresColumn), dt760_029.N14AlloggiSoc_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14AlloggiSoc_IresColumn), value, dt760_029.N14AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AlloggiSoc_IresColumn), dt760_029.N14AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14Fondazioni_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14Fondazioni_IresColumn), dt760_029.N14Fondazioni_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14Fondazioni_IresColumn), value, dt760_029.N14Fondazioni_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14Fondazioni_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14Fondazioni_IresColumn), dt760_029.N14Fondazioni_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14SocialBonus_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SocialBonus_IresColumn), dt760_029.N14SocialBonus_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14SocialBonus_IresColumn), value, dt760_029.N14SocialBonus_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14SocialBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14SocialBonus_IresColumn), dt760_029.N14SocialBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14AltriCred_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCred_IresColumn), dt760_029.N14AltriCred_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14AltriCred_IresColumn), value, dt760_029.N14AltriCred_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14AltriCred_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14AltriCred_IresColumn), dt760_029.N14AltriCred_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_IresColumn), dt760_029.N14_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N14_IresColumn), value, dt760_029.N14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N14_IresColumn), dt760_029.N14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N15RitNonUt_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15RitNonUt_IresColumn), dt760_029.N15RitNonUt_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15RitNonUt_IresColumn), value, dt760_029.N15RitNonUt_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N15RitNonUt_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15RitNonUt_IresColumn), dt760_029.N15RitNonUt_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N15_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15_IresColumn), dt760_029.N15_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N15_IresColumn), value, dt760_029.N15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N15_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N15_IresColumn), dt760_029.N15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N16_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N16_IresColumn), dt760_029.N16_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N16_IresColumn), value, dt760_029.N16_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N16_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N16_IresColumn), dt760_029.N16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N17_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N17_IresColumn), dt760_029.N17_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.N17_IresColumn), value, dt760_029.N17_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N17_IresColumn), dt760_029.N17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43Reddito_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43Reddito_IresColumn), dt760_029.Q43Reddito_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43Reddito_IresColumn), value, dt760_029.Q43Reddito_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43Reddito_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43Reddito_IresColumn), dt760_029.Q43Reddito_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43Perdita_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43Perdita_IresColumn), dt760_029.Q43Perdita_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43Perdita_IresColumn), value, dt760_029.Q43Perdita_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43Perdita_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43Perdita_IresColumn), dt760_029.Q43Perdita_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43CredImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43CredImp_IresColumn), dt760_029.Q43CredImp_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43CredImp_IresColumn), value, dt760_029.Q43CredImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43CredImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43CredImp_IresColumn), dt760_029.Q43CredImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43Flagc1_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_029.Q43Flagc1_IresColumn), dt760_029.Q43Flagc1_IresColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                Me.SetField(Me(dt760_029.Q43Flagc1_IresColumn), value, dt760_029.Q43Flagc1_IresColumn.ColumnName)
            End Set
        End Property

        Public Property Q43c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c1_IresColumn), dt760_029.Q43c1_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43c1_IresColumn), value, dt760_029.Q43c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c1_IresColumn), dt760_029.Q43c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c2_IresColumn), dt760_029.Q43c2_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43c2_IresColumn), value, dt760_029.Q43c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c2_IresColumn), dt760_029.Q43c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c3_IresColumn), dt760_029.Q43c3_IresColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                Me.SetField(Me(dt760_029.Q43c3_IresColumn), value, dt760_029.Q43c3_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q43c3_IresColumn), dt760_029.Q43c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43Rip_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_029.Q43Rip_IresColumn), dt760_029.Q43Rip_IresColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q43Rip_Ires della tabella 760_029", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt760_029.Q43Rip_IresColumn), value, dt760_029.Q43Rip_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
