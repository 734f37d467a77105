Option Strict Off
Option Explicit On

Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_180
    Inherits DataSetBase

    Partial Public Class _760_180Row
        Inherits DataRowBase


        ''' <summary>
        ''' Reads and writes go through the base helpers, which receive the column's current
        ''' value and bridator name.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                ' The column object picks both the cell read through the row's default indexer and
                ' the name handed to GetFieldInt, so the two always refer to the same column.
                Return Me.GetFieldInt(Me(dt760_180.Sys_ProcessIdColumn), dt760_180.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' The cell's current value is read first and passed to SetField along with the new
                ' Integer and the column name.
                Me.SetField(Me(dt760_180.Sys_ProcessIdColumn), value, dt760_180.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read and write path as Sys_ProcessId, bound to the Sys_UserNumber column of
        ''' dt760_180.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_180.Sys_UserNumberColumn), dt760_180.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(dt760_180.Sys_UserNumberColumn), value, dt760_180.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
