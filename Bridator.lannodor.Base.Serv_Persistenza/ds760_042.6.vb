' Adds two Integer properties to the typed row, each reading its cell through the inherited
' GetFieldInt and writing through SetField, keyed by columns of dt760_042.
#Region " Imports "

Imports Bridator.Framework.Base.Serv_DefBase

#End Region

Partial Public Class ds760_042

    Inherits DataSetBase

    Partial Public Class _760_042Row

        Inherits DataRowBase

#Region " Fields "

#End Region

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_042.Sys_IdentityColumn), dt760_042.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' SetField receives the current cell value, the new value and the column name
                ' together.
                SetField(Me(dt760_042.Sys_IdentityColumn), Value, dt760_042.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same read and write pattern as Sys_Identity, bound to Sys_NumDicColumn.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_042.Sys_NumDicColumn), dt760_042.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_042.Sys_NumDicColumn), Value, dt760_042.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
