' Adds typed accessors to the row class of a dataset built on the framework's DataSetBase, so
' callers read and write fields of a 760_100 row as Short, String or Integer values instead of
' untyped column objects. Each property follows one pattern: the getter fetches the cell through
' the row's default indexer, using a column object held by dt760_100, and passes that raw value
' and the column's name to a typed reader from DataRowBase. The setter hands the current cell, the
' new value and the column name to SetField. Conversion and empty-cell handling therefore come
' from the base class, not from this file.
Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The NumS_ and NumE_ properties for S462, S490, S521 and S530 all map to Short, so a
        ''' caller can only assign values in the range -32768 to 32767 through them.
        ''' </summary>
        Public Property NumS_S462() As Short
            Get
                ' The raw cell and the column name both go to GetFieldShort, so any conversion or
                ' empty-cell rule for this Short comes from that base method.
                Return GetFieldShort(Me(dt760_100.NumS_S462Column), dt760_100.NumS_S462Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Me(column) is read before the assignment and passed to SetField with the new
                ' value and the column name. A new column added to the row would repeat this same
                ' three-argument call.
                SetField(Me(dt760_100.NumS_S462Column), value, dt760_100.NumS_S462Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S462() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S462Column), dt760_100.NumE_S462Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumE_S462Column), value, dt760_100.NumE_S462Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAccRidPrev and OraVarAccRidPrev are exposed as String, so no date or time parsing
        ''' happens here. Callers get whatever text GetFieldString returns.
        ''' </summary>
        Public Property DatVarAccRidPrev() As String
            Get
                Return GetFieldString(Me(dt760_100.DatVarAccRidPrevColumn), dt760_100.DatVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.DatVarAccRidPrevColumn), value, dt760_100.DatVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAccRidPrev() As String
            Get
                Return GetFieldString(Me(dt760_100.OraVarAccRidPrevColumn), dt760_100.OraVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.OraVarAccRidPrevColumn), value, dt760_100.OraVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_S490() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_S490Column), dt760_100.NumS_S490Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_S490Column), value, dt760_100.NumS_S490Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S490() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S490Column), dt760_100.NumE_S490Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumE_S490Column), value, dt760_100.NumE_S490Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S521 and S530 are declared as NumS, NumS, NumE, NumE rather than in pairs, but each
        ''' property still binds only to its own column.
        ''' </summary>
        Public Property NumS_S521() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_S521Column), dt760_100.NumS_S521Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_S521Column), value, dt760_100.NumS_S521Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S530() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_S530Column), dt760_100.NumS_S530Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_S530Column), value, dt760_100.NumS_S530Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S521() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S521Column), dt760_100.NumE_S521Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumE_S521Column), value, dt760_100.NumE_S521Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S530() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumE_S530Column), dt760_100.NumE_S530Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumE_S530Column), value, dt760_100.NumE_S530Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is read as a String, while Sys_Identity and Sys_NumDic below go through
        ''' GetFieldInt as Integer.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_100.Sys_NumArcColumn), dt760_100.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_100.Sys_NumArcColumn), value, dt760_100.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter uses the same SetField call as the Short and String properties, so SetField
        ''' receives Integer, Short and String values alike.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_100.Sys_IdentityColumn), dt760_100.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_100.Sys_IdentityColumn), value, dt760_100.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_100.Sys_NumDicColumn), dt760_100.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_100.Sys_NumDicColumn), value, dt760_100.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
