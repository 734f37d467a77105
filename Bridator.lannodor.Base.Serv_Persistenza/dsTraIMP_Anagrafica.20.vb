' Typed accessors for the _IMP_088 row: both integer system fields go through the base row's
' GetFieldInt and SetField, which receive the current cell value and the column name, while the
' parent accessor follows the IMP_001IMP_088 relation to a _IMP_001 row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Sys_Identity As Integer
            Get
                Return Me.GetFieldInt(Me(dtIMP_088.Sys_IdentityColumn), dtIMP_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dtIMP_088.Sys_IdentityColumn), value, dtIMP_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic As Integer
            Get
                Return Me.GetFieldInt(Me(dtIMP_088.Sys_NumDicColumn), dtIMP_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(Me(dtIMP_088.Sys_NumDicColumn), value, dtIMP_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        Public Property _IMP_001RowParent() As _IMP_001Row
            Get
                ' The relation is looked up by name among the table's parent relations, so the
                ' getter and setter both depend on that exact name.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IMP_001IMP_088")), _IMP_001Row)
            End Get
            Set(ByVal value As _IMP_001Row)
                Me.SetParentRow(value, Me.Table.ParentRelations("IMP_001IMP_088"))
            End Set
        End Property

    End Class

End Class
