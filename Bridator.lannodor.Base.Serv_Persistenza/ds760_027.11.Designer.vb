Option Strict Off
Option Explicit On

Partial Public Class ds760_027
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_027Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property CI_RedE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedEColumn), Me.dt760_027.CI_RedEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public ReadOnly Property CI_RedF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedFColumn), _
                             Me.dt760_027.CI_RedFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CI_RedF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedFColumn), _
                             Me.dt760_027.CI_RedFColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.CI_RedFColumn), value, Me.dt760_027.CI_RedFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CI_RedG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedGColumn), Me.dt760_027.CI_RedGColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CI_RedG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedGColumn), Me.dt760_027.CI_RedGColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.CI_RedGColumn), value, Me.dt760_027.CI_RedGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CI_RedD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedDColumn), Me.dt760_027.CI_RedDColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CI_RedD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedDColumn), Me.dt760_027.CI_RedDColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.CI_RedDColumn), value, Me.dt760_027.CI_RedDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CI_RedC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedCColumn), Me.dt760_027.CI_RedCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CI_RedC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.CI_RedCColumn), Me.dt760_027.CI_RedCColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.CI_RedCColumn), value, Me.dt760_027.CI_RedCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Filler01Column), Me.dt760_027.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Filler01Column), Me.dt760_027.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.Filler01Column), value, Me.dt760_027.Filler01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N29DaRU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRUColumn), Me.dt760_027.N29DaRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N29DaRU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRUColumn), Me.dt760_027.N29DaRUColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N29DaRUColumn), value, Me.dt760_027.N29DaRUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N29DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRSColumn), Me.dt760_027.N29DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N29DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29DaRSColumn), Me.dt760_027.N29DaRSColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N29DaRSColumn), value, Me.dt760_027.N29DaRSColumn.ColumnName)
            End Set
        End Property

        Public Property NumModZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.NumModZESColumn), _
                                    Me.dt760_027.NumModZESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_027.NumModZESColumn), value, _
                       Me.dt760_027.NumModZESColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.Sys_NumArcColumn), _
                                     Me.dt760_027.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_027.Sys_NumArcColumn), value, _
                       Me.dt760_027.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_027.Sys_IdentityColumn), _
                                     Me.dt760_027.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_027.Sys_IdentityColumn), value, _
                       Me.dt760_027.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_027.Sys_NumDicColumn), _
                                     Me.dt760_027.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_027.Sys_NumDicColumn), value, _
                       Me.dt760_027.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
