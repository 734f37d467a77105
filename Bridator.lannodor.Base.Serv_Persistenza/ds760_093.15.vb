' Adds to the ds760_093 dataset a partial row class whose three properties read and write the
' Sys_NumArc, Sys_Identity and Sys_NumDic columns. Each accessor goes through the DataRowBase
' helpers, passing the column taken from dt760_093 along with its name, so dt760_093 must already
' refer to the row's table before any property is used.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_093
  Inherits DataSetBase
Partial Public Class _760_093Row
  Inherits DataRowBase
#Region "CAMPI"
#Region "Sys_NumArc"
  Public Property Sys_NumArc() As String
    Get
      Return GetFieldString(Me(dt760_093.Sys_NumArcColumn), dt760_093.Sys_NumArcColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      ' SetField receives the current field value, the new value and the column name, not the
      ' DataColumn itself.
      SetField(Me(dt760_093.Sys_NumArcColumn), Value, dt760_093.Sys_NumArcColumn.ColumnName)
    End Set
  End Property
#End Region
#Region "Sys_Identity"
  Public Property Sys_Identity() As Integer
    Get
      Return GetFieldInt(Me(dt760_093.Sys_IdentityColumn), dt760_093.Sys_IdentityColumn.ColumnName)
    End Get
    Set(ByVal Value As Integer)
      SetField(Me(dt760_093.Sys_IdentityColumn), Value, dt760_093.Sys_IdentityColumn.ColumnName)
    End Set
  End Property
#End Region
#Region "Sys_NumDic"
  Public Property Sys_NumDic() As Integer
    Get
      Return GetFieldInt(Me(dt760_093.Sys_NumDicColumn), dt760_093.Sys_NumDicColumn.ColumnName)
    End Get
    Set(ByVal Value As Integer)
      SetField(Me(dt760_093.Sys_NumDicColumn), Value, dt760_093.Sys_NumDicColumn.ColumnName)
    End Set
  End Property
#End Region

#End Region
End Class
End Class
