' Gives the row type _BIL_088Row one String property per listed column, so callers read and write
' those cells by property name instead of through the row indexer. Every getter fetches the cell
' with Me(column) and passes it, with that column's ColumnName, to GetFieldString from
' DataRowBase. Every setter passes the current cell, the new value and the same name to SetField.
' The column objects come from the member dtBIL_088, and the row keeps no state of its own here,
' so the properties can be used in any order. Both classes are Partial, so more members of the
' same row and data set may be declared in other parts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' On a row whose RowState is Deleted, reading this property fails inside the DataRow
        ''' indexer before GetFieldString is reached, because a deleted row exposes no current
        ''' values.
        ''' </summary>
        Public Property RichC_N37() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N37Column), dtBIL_088.RichC_N37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is evaluated as an argument before SetField runs, so the setter
                ' always reads the current cell first. On a deleted row that read throws, and the
                ' new value is never handed over.
                SetField(Me(dtBIL_088.RichC_N37Column), value, dtBIL_088.RichC_N37Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N38() As String
            Get
                ' No value is kept in the row object. Each get goes back to the cell, so a change
                ' made directly on the row or through bridator DataTable shows up on the next read of
                ' the property.
                Return GetFieldString(Me(dtBIL_088.RichC_N38Column), dtBIL_088.RichC_N38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The cell reaches SetField as the expression Me(column). Under Visual Basic
                ' rules, a writable property passed to a ByRef parameter is written back after the
                ' call, while a ByVal parameter gets only a copy of the current value. So what
                ' finally lands in the row is decided by SetField's signature and body.
                SetField(Me(dtBIL_088.RichC_N38Column), value, dtBIL_088.RichC_N38Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N39() As String
            Get
                ' The name argument is read from the DataColumn on each call rather than fixed as
                ' text, so it stays in step if the column's ColumnName is changed at run time.
                Return GetFieldString(Me(dtBIL_088.RichC_N39Column), dtBIL_088.RichC_N39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N39Column), value, dtBIL_088.RichC_N39Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N40() As String
            Get
                ' The property is typed String whatever DataType the column has, so the cell's
                ' Object value must become text on its way through GetFieldString and this Return.
                Return GetFieldString(Me(dtBIL_088.RichC_N40Column), dtBIL_088.RichC_N40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N40Column), value, dtBIL_088.RichC_N40Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N41() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N41Column), dtBIL_088.RichC_N41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N41Column), value, dtBIL_088.RichC_N41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new column is exposed by adding a property of this same shape that names its own
        ''' Column member on dtBIL_088 in both accessors. Nothing else in this file lists the
        ''' columns.
        ''' </summary>
        Public Property RichC_N45() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N45Column), dtBIL_088.RichC_N45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N45Column), value, dtBIL_088.RichC_N45Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N46() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N46Column), dtBIL_088.RichC_N46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N46Column), value, dtBIL_088.RichC_N46Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N47() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N47Column), dtBIL_088.RichC_N47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N47Column), value, dtBIL_088.RichC_N47Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N50() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N50Column), dtBIL_088.RichC_N50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N50Column), value, dtBIL_088.RichC_N50Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N51() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N51Column), dtBIL_088.RichC_N51Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N51Column), value, dtBIL_088.RichC_N51Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N52() As String
            Get
                ' The indexer without a version argument returns the row's Default version.
                ' Between BeginEdit and EndEdit that is the proposed value, so a getter sees a
                ' value set earlier in the same edit before EndEdit commits it.
                Return GetFieldString(Me(dtBIL_088.RichC_N52Column), dtBIL_088.RichC_N52Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N52Column), value, dtBIL_088.RichC_N52Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N53() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N53Column), dtBIL_088.RichC_N53Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N53Column), value, dtBIL_088.RichC_N53Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N54() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N54Column), dtBIL_088.RichC_N54Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N54Column), value, dtBIL_088.RichC_N54Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N61() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N61Column), dtBIL_088.RichC_N61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N61Column), value, dtBIL_088.RichC_N61Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N62() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N62Column), dtBIL_088.RichC_N62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N62Column), value, dtBIL_088.RichC_N62Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N63() As String
            Get
                ' The cell is found through the DataColumn object, not through the name string, so
                ' the lookup does not depend on ColumnName. The name goes to GetFieldString only
                ' as a separate argument.
                Return GetFieldString(Me(dtBIL_088.RichC_N63Column), dtBIL_088.RichC_N63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N63Column), value, dtBIL_088.RichC_N63Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N73() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N73Column), dtBIL_088.RichC_N73Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N73Column), value, dtBIL_088.RichC_N73Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property is tied to a cell by bridator own Column member, not by bridator position in the
        ''' class. The declaration order here (N84 ahead of N74, N68 after N75) has no effect on
        ''' which cell a property reads or writes.
        ''' </summary>
        Public Property RichC_N84() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N84Column), dtBIL_088.RichC_N84Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N84Column), value, dtBIL_088.RichC_N84Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N74() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N74Column), dtBIL_088.RichC_N74Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N74Column), value, dtBIL_088.RichC_N74Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N75() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N75Column), dtBIL_088.RichC_N75Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N75Column), value, dtBIL_088.RichC_N75Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N68() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N68Column), dtBIL_088.RichC_N68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N68Column), value, dtBIL_088.RichC_N68Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N81() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N81Column), dtBIL_088.RichC_N81Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N81Column), value, dtBIL_088.RichC_N81Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N82() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N82Column), dtBIL_088.RichC_N82Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N82Column), value, dtBIL_088.RichC_N82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' After RejectChanges or CancelEdit on the row, this getter returns whatever value the row
        ''' then holds, because it reads the cell at call time through the indexer.
        ''' </summary>
        Public Property RichC_N87() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N87Column), dtBIL_088.RichC_N87Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N87Column), value, dtBIL_088.RichC_N87Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N88() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N88Column), dtBIL_088.RichC_N88Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N88Column), value, dtBIL_088.RichC_N88Column.ColumnName)
            End Set
        End Property

        Public Property RichC_N89() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N89Column), dtBIL_088.RichC_N89Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N89Column), value, dtBIL_088.RichC_N89Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the others, this property adds no check of its own on length, format or empty
        ''' input. Whatever the row accepts for this column is decided by SetField, GetFieldString
        ''' and the column's definition in the table.
        ''' </summary>
        Public Property RichC_N91() As String
            Get
                Return GetFieldString(Me(dtBIL_088.RichC_N91Column), dtBIL_088.RichC_N91Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.RichC_N91Column), value, dtBIL_088.RichC_N91Column.ColumnName)
            End Set
        End Property
    End Class

End Class
