Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_011Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property Ac1_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ProvColumn), Me.dtIVA_011.Ac1_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ComuniColumn), Me.dtIVA_011.Ac1_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac1_ComuniColumn), Value, Me.dtIVA_011.Ac1_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac1_ComuniColumn), Me.dtIVA_011.Ac1_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_GG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Ac2_GGColumn), Me.dtIVA_011.Ac2_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_011.Ac2_GGColumn), Value, Me.dtIVA_011.Ac2_GGColumn.ColumnName)
            End Set
        End Property

        Public Property Ac2_Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_BeniColumn), Me.dtIVA_011.Ac2_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_BeniColumn), Value, Me.dtIVA_011.Ac2_BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_BeniColumn), Me.dtIVA_011.Ac2_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_ImmA10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmA10Column), Me.dtIVA_011.Ac2_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_ImmA10Column), Value, Me.dtIVA_011.Ac2_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmA10Column), Me.dtIVA_011.Ac2_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmAbColumn), Me.dtIVA_011.Ac2_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_ImmAbColumn), Value, Me.dtIVA_011.Ac2_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmAbColumn), Me.dtIVA_011.Ac2_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Imm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmColumn), Me.dtIVA_011.Ac2_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_ImmColumn), Value, Me.dtIVA_011.Ac2_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ImmColumn), Me.dtIVA_011.Ac2_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_AltreColumn), Me.dtIVA_011.Ac2_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_AltreColumn), Value, Me.dtIVA_011.Ac2_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_AltreColumn), Me.dtIVA_011.Ac2_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Ricavi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_RicaviColumn), Me.dtIVA_011.Ac2_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_RicaviColumn), Value, Me.dtIVA_011.Ac2_RicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_RicaviColumn), Me.dtIVA_011.Ac2_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_IncRim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_IncRimColumn), Me.dtIVA_011.Ac2_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_IncRimColumn), Value, Me.dtIVA_011.Ac2_IncRimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_IncRimColumn), Me.dtIVA_011.Ac2_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Prov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ProvColumn), Me.dtIVA_011.Ac2_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_ProvColumn), Value, Me.dtIVA_011.Ac2_ProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ProvColumn), Me.dtIVA_011.Ac2_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ComuniColumn), Me.dtIVA_011.Ac2_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac2_ComuniColumn), Value, Me.dtIVA_011.Ac2_ComuniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac2_ComuniColumn), Me.dtIVA_011.Ac2_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac3_GG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.Ac3_GGColumn), Me.dtIVA_011.Ac3_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_011.Ac3_GGColumn), Value, Me.dtIVA_011.Ac3_GGColumn.ColumnName)
            End Set
        End Property

        Public Property Ac3_Beni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_BeniColumn), Me.dtIVA_011.Ac3_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac3_BeniColumn), Value, Me.dtIVA_011.Ac3_BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac3_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_BeniColumn), Me.dtIVA_011.Ac3_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac3_ImmA10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmA10Column), Me.dtIVA_011.Ac3_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac3_ImmA10Column), Value, Me.dtIVA_011.Ac3_ImmA10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac3_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmA10Column), Me.dtIVA_011.Ac3_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac3_ImmAb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmAbColumn), Me.dtIVA_011.Ac3_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac3_ImmAbColumn), Value, Me.dtIVA_011.Ac3_ImmAbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac3_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmAbColumn), Me.dtIVA_011.Ac3_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac3_Imm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmColumn), Me.dtIVA_011.Ac3_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac3_ImmColumn), Value, Me.dtIVA_011.Ac3_ImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac3_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_ImmColumn), Me.dtIVA_011.Ac3_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac3_Altre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_AltreColumn), Me.dtIVA_011.Ac3_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.Ac3_AltreColumn), Value, Me.dtIVA_011.Ac3_AltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac3_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.Ac3_AltreColumn), Me.dtIVA_011.Ac3_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
