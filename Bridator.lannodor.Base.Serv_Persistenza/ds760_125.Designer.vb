Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_125
    Inherits DataSetBase

    Partial Public Class _760_125Row
        Inherits DataRowBase

        Private dt760_125 As _760_125DataTable

        Public Property S_StartUpRes() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpResColumn), dt760_125.S_StartUpResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_StartUpResColumn), value, dt760_125.S_StartUpResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_StartUpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpResColumn), dt760_125.S_StartUpResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_StartUpRes() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpResColumn), dt760_125.Q_StartUpResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_StartUpResColumn), value, dt760_125.Q_StartUpResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_StartUpRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpResColumn), dt760_125.Q_StartUpResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_StartUpVocSoc() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpVocSocColumn), dt760_125.S_StartUpVocSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_StartUpVocSocColumn), value, dt760_125.S_StartUpVocSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_StartUpVocSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpVocSocColumn), dt760_125.S_StartUpVocSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_StartUpVocSoc() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpVocSocColumn), dt760_125.Q_StartUpVocSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_StartUpVocSocColumn), value, dt760_125.Q_StartUpVocSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_StartUpVocSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpVocSocColumn), dt760_125.Q_StartUpVocSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_ErogPartiti() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_ErogPartitiColumn), dt760_125.S_ErogPartitiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_ErogPartitiColumn), value, dt760_125.S_ErogPartitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_ErogPartiti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_ErogPartitiColumn), dt760_125.S_ErogPartitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_ErogPartiti() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_ErogPartitiColumn), dt760_125.Q_ErogPartitiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_ErogPartitiColumn), value, dt760_125.Q_ErogPartitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ErogPartiti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_ErogPartitiColumn), dt760_125.Q_ErogPartitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_CreRivAtti() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_CreRivAttiColumn), dt760_125.S_CreRivAttiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_CreRivAttiColumn), value, dt760_125.S_CreRivAttiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_CreRivAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_CreRivAttiColumn), dt760_125.S_CreRivAttiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_CreRivAtti() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_CreRivAttiColumn), dt760_125.Q_CreRivAttiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_CreRivAttiColumn), value, dt760_125.Q_CreRivAttiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_CreRivAtti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_CreRivAttiColumn), dt760_125.Q_CreRivAttiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_StartUpRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpRidColumn), dt760_125.S_StartUpRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_StartUpRidColumn), value, dt760_125.S_StartUpRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_StartUpRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpRidColumn), dt760_125.S_StartUpRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_StartUpRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpRidColumn), dt760_125.Q_StartUpRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_StartUpRidColumn), value, dt760_125.Q_StartUpRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_StartUpRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpRidColumn), dt760_125.Q_StartUpRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_StartUpResRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpResRidColumn), dt760_125.S_StartUpResRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_StartUpResRidColumn), value, dt760_125.S_StartUpResRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_StartUpResRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_StartUpResRidColumn), dt760_125.S_StartUpResRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_StartUpResRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpResRidColumn), dt760_125.Q_StartUpResRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_StartUpResRidColumn), value, dt760_125.Q_StartUpResRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_StartUpResRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_StartUpResRidColumn), dt760_125.Q_StartUpResRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_PlusDetRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_PlusDetRidColumn), dt760_125.S_PlusDetRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_PlusDetRidColumn), value, dt760_125.S_PlusDetRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_PlusDetRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_PlusDetRidColumn), dt760_125.S_PlusDetRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_PlusDetRid() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_PlusDetRidColumn), dt760_125.Q_PlusDetRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_PlusDetRidColumn), value, dt760_125.Q_PlusDetRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_PlusDetRid(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_PlusDetRidColumn), dt760_125.Q_PlusDetRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_ReddZFUColumn), dt760_125.S_ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_ReddZFUColumn), value, dt760_125.S_ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_ReddZFUColumn), dt760_125.S_ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_ReddZFUColumn), dt760_125.Q_ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_ReddZFUColumn), value, dt760_125.Q_ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_ReddZFUColumn), dt760_125.Q_ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_VeicEle() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_VeicEleColumn), dt760_125.S_VeicEleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_VeicEleColumn), value, dt760_125.S_VeicEleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S_VeicEle(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_VeicEleColumn), dt760_125.S_VeicEleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_VeicEle() As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_VeicEleColumn), dt760_125.Q_VeicEleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.Q_VeicEleColumn), value, dt760_125.Q_VeicEleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_VeicEle(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_125.Q_VeicEleColumn), dt760_125.Q_VeicEleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S_CampioneIta() As Long
            Get
                Return GetFieldlong(Me(dt760_125.S_CampioneItaColumn), dt760_125.S_CampioneItaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_125.S_CampioneItaColumn), value, dt760_125.S_CampioneItaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
