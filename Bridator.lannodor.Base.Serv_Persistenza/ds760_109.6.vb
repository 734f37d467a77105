' Extends the ds760_109 typed dataset with a nested row class whose properties read and write
' single columns of the table reached through dt760_109. Each getter hands the cell value and its
' column name to a typed GetField helper of the base row. Each setter hands the cell, the new
' value and the column name to SetField.
Partial Public Class ds760_109
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_109Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Passes a fixed False as the last GetFieldDec argument; use the overload below to choose
        ''' that flag instead.
        ''' </summary>
        Public Property RataIII_2_VIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2_VIIIColumn), Me.dt760_109.RataIII_2_VIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_109.RataIII_2_VIIIColumn), Value, Me.dt760_109.RataIII_2_VIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the property above; the only difference is that bolNegative
        ''' reaches GetFieldDec unchanged instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property RataIII_2_VIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2_VIIIColumn), Me.dt760_109.RataIII_2_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_109.Sys_NumArcColumn), Me.dt760_109.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_109.Sys_NumArcColumn), Value, Me.dt760_109.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Integer columns go through GetFieldInt, which, unlike GetFieldDec, is called
                ' here without an extra flag.
                Return Me.GetFieldInt(Me(Me.dt760_109.Sys_IdentityColumn), Me.dt760_109.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_109.Sys_IdentityColumn), Value, Me.dt760_109.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_109.Sys_NumDicColumn), Me.dt760_109.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_109.Sys_NumDicColumn), Value, Me.dt760_109.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
