' Adds a String property and a Short property, each backed by a column, plus navigation to the
' parent _BIL_001Row. Column values pass through the base row's GetField and SetField helpers,
' which receive both the cell value and the column name. The parent link is resolved through the
' relation named BIL_001BIL_008.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_Utility
Imports System.IO.File
Imports System.Xml.XPath

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property EditCampiPerdFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.EditCampiPerdFiscColumn), Me.dtBIL_008.EditCampiPerdFiscColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_008.EditCampiPerdFiscColumn), value, Me.dtBIL_008.EditCampiPerdFiscColumn.ColumnName)
            End Set
        End Property

        Public Property ProvenienzaTribComp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_008.ProvenienzaTribCompColumn), Me.dtBIL_008.ProvenienzaTribCompColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dtBIL_008.ProvenienzaTribCompColumn), value, Me.dtBIL_008.ProvenienzaTribCompColumn.ColumnName)
            End Set
        End Property

        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                ' The relation is looked up by name, so renaming it in the table schema breaks
                ' this getter and the setter below.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_008")), _BIL_001Row)
            End Get
            Set(value As _BIL_001Row)
                ' SetParentRow copies the parent's key values into this row's linked columns, so
                ' assigning a parent changes this row's data.
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_008"))
            End Set
        End Property

    End Class

End Class
