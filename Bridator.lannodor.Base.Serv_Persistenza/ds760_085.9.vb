' Typed access to the columns of one table in a data set built on the framework's DataSetBase. The
' nested row class reaches its table through dt760_085 and passes the current cell and the
' column's ColumnName to base-class helpers: GetFieldlong, GetFieldString or GetFieldInt for
' reads, and SetField, which also takes the new value, for writes. Each Long column has two
' properties: a read/write one that always passes False as GetFieldlong's third argument, and a
' read-only overload that forwards the caller's bolNegative flag instead.
Partial Public Class ds760_085

    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_085Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads with the flag fixed at False; the overload below reads the same column with a
        ''' caller-chosen flag and has no setter.
        ''' </summary>
        Public Property V34_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V34_c1Column), Me.dt760_085.V34_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V34_c1Column), Value, Me.dt760_085.V34_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Differing only by its parameter list lets this share the V34_c1 name, so assignment
        ''' always goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property V34_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V34_c1Column), Me.dt760_085.V34_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property V34_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V34_c2Column), Me.dt760_085.V34_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V34_c2Column), Value, Me.dt760_085.V34_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V34_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V34_c2Column), Me.dt760_085.V34_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property V66AddIRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V66AddIRESColumn), Me.dt760_085.V66AddIRESColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_085.V66AddIRESColumn), Value, Me.dt760_085.V66AddIRESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V66AddIRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_085.V66AddIRESColumn), Me.dt760_085.V66AddIRESColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The three Sys_ columns read through helpers that take no flag, so each has just one
        ''' read/write property.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.Sys_NumArcColumn), Me.dt760_085.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_085.Sys_NumArcColumn), Value, Me.dt760_085.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_085.Sys_IdentityColumn), Me.dt760_085.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_085.Sys_IdentityColumn), Value, Me.dt760_085.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_085.Sys_NumDicColumn), Me.dt760_085.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_085.Sys_NumDicColumn), Value, Me.dt760_085.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
