Option Strict Off
Option Explicit On

Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '***************************************************************************************
    '* Definizione della classe che gestisce i rows della tabella '_760_027'
    '***************************************************************************************
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Metodi Get/Set delle colonne "
        '-------------------------------------------------------------------------------------
        Public Property A2021_Comuni() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2021_ComuniColumn), Me.dt760_027.A2021_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2021_ComuniColumn), Value, Me.dt760_027.A2021_ComuniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2021_Comuni(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2021_ComuniColumn), Me.dt760_027.A2021_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_GG() As Short
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.A2022_GGColumn), Me.dt760_027.A2022_GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_027.A2022_GGColumn), Value, Me.dt760_027.A2022_GGColumn.ColumnName)
            End Set
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Beni() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_BeniColumn), Me.dt760_027.A2022_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_BeniColumn), Value, Me.dt760_027.A2022_BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Beni(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_BeniColumn), Me.dt760_027.A2022_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_ImmA10() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmA10Column), Me.dt760_027.A2022_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_ImmA10Column), Value, Me.dt760_027.A2022_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_ImmA10(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmA10Column), Me.dt760_027.A2022_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_ImmAb() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmAbColumn), Me.dt760_027.A2022_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_ImmAbColumn), Value, Me.dt760_027.A2022_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_ImmAb(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmAbColumn), Me.dt760_027.A2022_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Imm() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmColumn), Me.dt760_027.A2022_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_ImmColumn), Value, Me.dt760_027.A2022_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Imm(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ImmColumn), Me.dt760_027.A2022_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Altre() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_AltreColumn), Me.dt760_027.A2022_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_AltreColumn), Value, Me.dt760_027.A2022_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Altre(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_AltreColumn), Me.dt760_027.A2022_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Ricavi() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_RicaviColumn), Me.dt760_027.A2022_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_RicaviColumn), Value, Me.dt760_027.A2022_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Ricavi(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_RicaviColumn), Me.dt760_027.A2022_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_IncRim() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_IncRimColumn), Me.dt760_027.A2022_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_IncRimColumn), Value, Me.dt760_027.A2022_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_IncRim(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_IncRimColumn), Me.dt760_027.A2022_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Prov() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ProvColumn), Me.dt760_027.A2022_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_ProvColumn), Value, Me.dt760_027.A2022_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Prov(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ProvColumn), Me.dt760_027.A2022_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property A2022_Comuni() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ComuniColumn), Me.dt760_027.A2022_ComuniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.A2022_ComuniColumn), Value, Me.dt760_027.A2022_ComuniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A2022_Comuni(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.A2022_ComuniColumn), Me.dt760_027.A2022_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_Beni() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_BeniColumn), Me.dt760_027.Med_BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_BeniColumn), Value, Me.dt760_027.Med_BeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_BeniColumn), Me.dt760_027.Med_BeniColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_ImmA10() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmA10Column), Me.dt760_027.Med_ImmA10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_ImmA10Column), Value, Me.dt760_027.Med_ImmA10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmA10Column), Me.dt760_027.Med_ImmA10Column.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_ImmAb() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmAbColumn), Me.dt760_027.Med_ImmAbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_ImmAbColumn), Value, Me.dt760_027.Med_ImmAbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmAbColumn), Me.dt760_027.Med_ImmAbColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_Imm() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmColumn), Me.dt760_027.Med_ImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_ImmColumn), Value, Me.dt760_027.Med_ImmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ImmColumn), Me.dt760_027.Med_ImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_Altre() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_AltreColumn), Me.dt760_027.Med_AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_AltreColumn), Value, Me.dt760_027.Med_AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_AltreColumn), Me.dt760_027.Med_AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_Ricavi() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_RicaviColumn), Me.dt760_027.Med_RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_RicaviColumn), Value, Me.dt760_027.Med_RicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_RicaviColumn), Me.dt760_027.Med_RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_IncRim() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_IncRimColumn), Me.dt760_027.Med_IncRimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_IncRimColumn), Value, Me.dt760_027.Med_IncRimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_IncRimColumn), Me.dt760_027.Med_IncRimColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
        Public Property Med_Prov() As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ProvColumn), Me.dt760_027.Med_ProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.Med_ProvColumn), Value, Me.dt760_027.Med_ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Long
            '---------------------------------------------------------------------------------
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ProvColumn), Me.dt760_027.Med_ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        '-------------------------------------------------------------------------------------
#End Region

    End Class

End Class
