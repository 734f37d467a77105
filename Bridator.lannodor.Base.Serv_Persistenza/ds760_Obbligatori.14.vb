Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase


    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Exposes four columns of the dt760_005 table as typed properties. Every getter passes the
        ''' current cell and the column's name to a GetField helper that matches the property type,
        ''' and every setter passes the cell, the new value and the column name to the generic
        ''' SetField.
        ''' </summary>
        Public Property S46MisPiena() As Long
            Get
                ' Always passes False for the negative flag. Callers that need the other reading
                ' use the overload taking bolNegative.
                Return Me.GetFieldlong(Me(Me.dt760_005.S46MisPienaColumn), Me.dt760_005.S46MisPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The type argument Long matches the property type, and the setter takes no
                ' negative flag, so a write stores the value the same way whichever getter reading
                ' is used later.
                Me.SetField(Of Long)(Me(Me.dt760_005.S46MisPienaColumn), Value, Me.dt760_005.S46MisPienaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because there is no setter taking the flag, so writes go through the
        ''' parameterless S46MisPiena.
        ''' </summary>
        Public ReadOnly Property S46MisPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S46MisPienaColumn), Me.dt760_005.S46MisPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                ' The string reader takes no flag argument, unlike the Long reader above.
                Return Me.GetFieldString(Me(Me.dt760_005.Sys_NumArcColumn), Me.dt760_005.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_005.Sys_NumArcColumn), Value, Me.dt760_005.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity and Sys_NumDic both read through GetFieldInt and write through SetField(Of
        ''' Integer), so each column's Integer type must stay the same in the getter, the setter and
        ''' the property declaration.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_005.Sys_IdentityColumn), Me.dt760_005.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Of Integer)(Me(Me.dt760_005.Sys_IdentityColumn), Value, Me.dt760_005.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_005.Sys_NumDicColumn), Me.dt760_005.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Of Integer)(Me(Me.dt760_005.Sys_NumDicColumn), Value, Me.dt760_005.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
