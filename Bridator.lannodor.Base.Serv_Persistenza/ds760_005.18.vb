' Gives typed access to the cells of a row in the ds760_005 data set. Each property reads through
' a typed helper inherited from DataRowBase (GetFieldlong, GetFieldShort, GetFieldInt or
' GetFieldString) and writes through SetField. Each call passes the row's current cell for a
' column of dt760_005 together with that column's name. The Long amount columns also have a
' read-only overload that takes a Boolean and forwards it unchanged as the third argument to
' GetFieldlong. The Short flag columns and the Sys_ columns have no such overload. No state is
' held here beyond the DataRow cells themselves.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_005

    Inherits DataSetBase

    Partial Public Class _760_005Row

        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each accessor passes the column value and the column name to the base helper. When
        ''' copying this pattern, keep both arguments on the same column, or the value and bridator
        ''' name will disagree.
        ''' </summary>
        Public Property PerdPrec_V58() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_V58Column), dt760_005.PerdPrec_V58Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.PerdPrec_V58Column), Value, dt760_005.PerdPrec_V58Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares its name with the settable property, and Visual Basic tells the two
        ''' apart only by the parameter list. PerdPrec_V58 and PerdPrec_V58(True) are therefore
        ''' different members, and only the parameterless one can be assigned. Whatever GetFieldlong
        ''' does with bolNegative decides the result; this property adds no logic of its own.
        ''' </summary>
        Public ReadOnly Property PerdPrec_V58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_V58Column), dt760_005.PerdPrec_V58Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The flag is bridator own Short column, separate from the PerdPrec_V59 amount. Setting one
        ''' never changes the other.
        ''' </summary>
        Public Property PerdPrec_V59_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_005.PerdPrec_V59_FlagColumn), dt760_005.PerdPrec_V59_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_005.PerdPrec_V59_FlagColumn), Value, dt760_005.PerdPrec_V59_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property PerdPrec_V59() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_V59Column), dt760_005.PerdPrec_V59Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.PerdPrec_V59Column), Value, dt760_005.PerdPrec_V59Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPrec_V59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_V59Column), dt760_005.PerdPrec_V59Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdLimitB_Ires_Flag and PerdPienaB_Ires_Flag are typed Short, narrower than the Long
        ''' amounts beside them. A caller holding a Long must convert it first, and values outside
        ''' -32768 to 32767 cannot be stored.
        ''' </summary>
        Public Property PerdLimitB_Ires_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_005.PerdLimitB_Ires_FlagColumn), dt760_005.PerdLimitB_Ires_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_005.PerdLimitB_Ires_FlagColumn), Value, dt760_005.PerdLimitB_Ires_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property PerdPienaB_Ires_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_005.PerdPienaB_Ires_FlagColumn), dt760_005.PerdPienaB_Ires_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_005.PerdPienaB_Ires_FlagColumn), Value, dt760_005.PerdPienaB_Ires_FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S46MisLim and S46MisPiena repeat the Long pattern: a read/write property plus a
        ''' read-only Boolean overload, each bound to its own column object.
        ''' </summary>
        Public Property S46MisLim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S46MisLimColumn), dt760_005.S46MisLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S46MisLimColumn), Value, dt760_005.S46MisLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S46MisLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S46MisLimColumn), dt760_005.S46MisLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S46MisPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S46MisPienaColumn), dt760_005.S46MisPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_005.S46MisPienaColumn), Value, dt760_005.S46MisPienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S46MisPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S46MisPienaColumn), dt760_005.S46MisPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the only String column in the row, so it goes through GetFieldString
        ''' rather than a numeric helper.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.Sys_NumArcColumn), dt760_005.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_005.Sys_NumArcColumn), Value, dt760_005.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are Integer columns read through GetFieldInt. Unlike the
        ''' Long amounts, they have no Boolean overload, so a call such as Sys_Identity(True) does
        ''' not resolve to a read of the column.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_005.Sys_IdentityColumn), dt760_005.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_005.Sys_IdentityColumn), Value, dt760_005.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last accessor in the row class. A new column added to dt760_005 needs its
        ''' own property here, following the same GetField/SetField pairing, before callers can
        ''' reach it by name.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_005.Sys_NumDicColumn), dt760_005.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_005.Sys_NumDicColumn), Value, dt760_005.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
